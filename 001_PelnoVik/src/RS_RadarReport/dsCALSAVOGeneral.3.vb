' Supplies typed-table behaviour for two tables of the dsCALSAVOGeneral DataSet. The trustee
' report table gets typed row creation, removal, change events and an XML schema provider. The
' trustee e-mail table gets its full column layout, constraints, primary-key lookup and change
' events. Rows come into being through NewRow, which the base DataTable routes through
' NewRowFromBuilder, so the row casts in the typed event overrides always hold. Column fields in
' the e-mail table are set by InitClass for a freshly built table and rebound by name in InitVars
' after deserialization or Clone. The typed column properties depend on one of those two having
' run. GetTypedTableSchema adds the DataSet's schema to a shared XmlSchemaSet only when no
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel

Imports System.Xml.Serialization


Namespace RS_RadarReport
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOSendTrusteeRepCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOSendTrusteeRepCalsavoRow)
            
            ''' <summary>
            ''' Returns a blank typed row that is still detached; it joins the table only when
            ''' passed to Rows.Add. The cast always succeeds because the base NewRow builds the row
            ''' through NewRowFromBuilder below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOSendTrusteeRepCalsavoRow() As aaDORDAVIOSendTrusteeRepCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOSendTrusteeRepCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it creates a row, whether through NewRow or
            ''' while loading data. Because of that, every row in this table is the typed row class
            ''' that the casts in the OnRow overrides expect.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOSendTrusteeRepCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the row class to the base table; it must name the same class that
            ''' NewRowFromBuilder constructs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOSendTrusteeRepCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base handling runs first, so plain RowChanged subscribers are notified before
            ''' typed ones. The typed event is raised only when its backing delegate is not Nothing,
            ''' which means at least one handler is attached. Otherwise the wrapper event object is
            ''' never allocated.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOSendTrusteeRepCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSendTrusteeRepCalsavoRowChanged(Me, New aaDORDAVIOSendTrusteeRepCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSendTrusteeRepCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Uses the same order and handler check as OnRowChanged, but for the notification sent
            ''' before the change is applied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOSendTrusteeRepCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSendTrusteeRepCalsavoRowChanging(Me, New aaDORDAVIOSendTrusteeRepCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSendTrusteeRepCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Follows the OnRowChanged pattern for the notification sent after a row has been
            ''' deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOSendTrusteeRepCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSendTrusteeRepCalsavoRowDeleted(Me, New aaDORDAVIOSendTrusteeRepCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSendTrusteeRepCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Follows the OnRowChanged pattern for the notification sent before a row is deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOSendTrusteeRepCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOSendTrusteeRepCalsavoRowDeleting(Me, New aaDORDAVIOSendTrusteeRepCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSendTrusteeRepCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Takes the row out of the collection outright instead of marking it Deleted.
            ''' Afterwards the row is no longer in Rows and no pending delete is kept for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOSendTrusteeRepCalsavoRow(ByVal row As aaDORDAVIOSendTrusteeRepCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table when it is serialized. The type
            ''' is a sequence of schema elements followed by one diffgram element, plus two fixed
            ''' attributes naming the DataSet namespace and the table type. As a side effect, it
            ''' makes sure the whole DataSet schema is present in xs, comparing serialized bytes to
            ''' avoid adding a duplicate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' This DataSet instance is created only to supply its Namespace and its
                ' serializable schema further down.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                ' Allows any number of elements from the XML Schema namespace: MinOccurs is 0 and
                ' MaxOccurs is Decimal.MaxValue, which stands for unbounded. Lax processing
                ' validates such content only where a matching schema is known and skips it
                ' otherwise.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Requires exactly one element from the diffgram namespace. MinOccurs is set to 1
                ' and MaxOccurs keeps its default of 1.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attribute values let a reader of the schema tell which DataSet namespace
                ' the content belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' The second fixed attribute names the table class, so the content can be tied
                ' back to this typed table.
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOSendTrusteeRepCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Adds the DataSet schema to xs, unless xs already holds a byte-identical schema
                ' under the same target namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes the DataSet schema once into s1, so each candidate in the set
                        ' can be compared against it byte for byte.
                        dsSchema.Write(s1)
                        ' Walks every schema that the set holds under this target namespace, since
                        ' there may be more than one.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for each candidate, so it is truncated first; otherwise
                            ' bytes left from a longer earlier schema would take part in the
                            ' comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose serialized lengths differ cannot match, so the byte
                            ' scan runs only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the end of s1 or at the first differing byte. ReadByte
                                ' advances both streams, so with a mismatch at byte 40 of 100,
                                ' s1.Position ends at 40. A full match leaves s1.Position at 100.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a scan that reached the end of s1 counts as identical. In
                                ' that case the type is returned without adding anything to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every path, including the early Return from
                        ' inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the set has no schema for this target namespace, or when none of
                ' the schemas it has matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOTrusteeEmailCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOTrusteeEmailCalsavoRow)
            
            ''' <summary>
            ''' Holds the key column. Like the other column fields, it is set by InitClass for a new
            ''' table and by InitVars after deserialization or Clone.
            ''' </summary>
            Private columnqTrusteeCode As Global.System.Data.DataColumn
            
            Private columnTrusteeName As Global.System.Data.DataColumn
            
            Private columnTrusteeDesc As Global.System.Data.DataColumn
            
            Private columnTrusteeEmail As Global.System.Data.DataColumn
            
            Private columnRecipients As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Constructor for a fresh table. The name is set before InitClass builds the columns,
            ''' and BeginInit and EndInit bracket the column and constraint setup as one
            ''' initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOTrusteeEmailCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an untyped table that must belong to a DataSet,
            ''' because table.DataSet is read. No columns are created here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' DataSet's values. A table that matches its DataSet therefore keeps inheriting
                ' those values from it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, not by object reference.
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
            ''' Constructor used for deserialization. The base restores the columns from info, and
            ''' InitClass does not run on this path. That is why InitVars has to look the column
            ''' fields up by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrusteeCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrusteeCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeEmailColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeEmail
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RecipientsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRecipients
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
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted whose deletion has not yet
            ''' been accepted.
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
            ''' The index must lie between 0 and Count - 1; an index outside that range throws from
            ''' the underlying Rows collection. The row returned may be one in the Deleted state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOTrusteeEmailCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOTrusteeEmailCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events, raised from the OnRow overrides after the
            ''' base handlers have run; this one fires before a change is applied.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOTrusteeEmailCalsavoRowChanging As aaDORDAVIOTrusteeEmailCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOTrusteeEmailCalsavoRowChanged As aaDORDAVIOTrusteeEmailCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOTrusteeEmailCalsavoRowDeleting As aaDORDAVIOTrusteeEmailCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOTrusteeEmailCalsavoRowDeleted As aaDORDAVIOTrusteeEmailCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was already built, for example with
            ''' NewaaDORDAVIOTrusteeEmailCalsavoRow. Constraints are checked at this call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOTrusteeEmailCalsavoRow(ByVal row As aaDORDAVIOTrusteeEmailCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a detached row, fills it in column order, then adds it. If qTrusteeCode is
            ''' already in the table, Rows.Add raises ConstraintException and the row is not added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOTrusteeEmailCalsavoRow(ByVal qTrusteeCode As String, ByVal TrusteeName As String, ByVal TrusteeDesc As String, ByVal TrusteeEmail As String, ByVal Recipients As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOTrusteeEmailCalsavoRow
                Dim aaDORDAVIOTrusteeEmailCalsavoRowSearchd As aaDORDAVIOTrusteeEmailCalsavoRow = CType(Me.NewRow,aaDORDAVIOTrusteeEmailCalsavoRow)
                ' ItemArray assigns by position, so this array must stay in the same order in
                ' which InitClass adds the columns.
                Dim columnValuesArray() As Object = New Object() {qTrusteeCode, TrusteeName, TrusteeDesc, TrusteeEmail, Recipients, KeyInDate, KeyInBy}
                aaDORDAVIOTrusteeEmailCalsavoRowSearchd.ItemArray = columnValuesArray
                Me.Rows.Add(aaDORDAVIOTrusteeEmailCalsavoRowSearchd)
                Return aaDORDAVIOTrusteeEmailCalsavoRowSearchd
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTrusteeCode(ByVal qTrusteeCode As String) As aaDORDAVIOTrusteeEmailCalsavoRow
                ' Looks the row up through the primary key that InitClass sets on qTrusteeCode.
                ' Returns Nothing when no row has that code.
                Return CType(Me.Rows.Find(New Object() {qTrusteeCode}),aaDORDAVIOTrusteeEmailCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a new instance obtained from
                ' CreateInstance. InitVars then points the clone's column fields at the clone's
                ' own columns, found by name.
                Dim cln As aaDORDAVIOTrusteeEmailCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOTrusteeEmailCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Used by the base Clone and copy operations, so they produce this typed table
                ' rather than a plain DataTable.
                Return New aaDORDAVIOTrusteeEmailCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each name must match a column created in InitClass. The collection returns
                ' Nothing for an unknown name, which would leave that field Nothing.
                Me.columnqTrusteeCode = MyBase.Columns("qTrusteeCode")
                Me.columnTrusteeName = MyBase.Columns("TrusteeName")
                Me.columnTrusteeDesc = MyBase.Columns("TrusteeDesc")
                Me.columnTrusteeEmail = MyBase.Columns("TrusteeEmail")
                Me.columnRecipients = MyBase.Columns("Recipients")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The columns are added in the same order as the value array in
                ' AddaaDORDAVIOTrusteeEmailCalsavoRow.
                Me.columnqTrusteeCode = New Global.System.Data.DataColumn("qTrusteeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrusteeCode)
                Me.columnTrusteeName = New Global.System.Data.DataColumn("TrusteeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeName)
                Me.columnTrusteeDesc = New Global.System.Data.DataColumn("TrusteeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeDesc)
                Me.columnTrusteeEmail = New Global.System.Data.DataColumn("TrusteeEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeEmail)
                Me.columnRecipients = New Global.System.Data.DataColumn("Recipients", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRecipients)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True makes qTrusteeCode the primary key, not just a unique column.
                ' FindByqTrusteeCode relies on that key.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTrusteeCode}, true))
                ' Every column refuses DBNull, so a row needs a value in each column before
                ' Rows.Add accepts it.
                Me.columnqTrusteeCode.AllowDBNull = false
                Me.columnqTrusteeCode.Unique = true
                ' MaxLength is enforced when a value is assigned: a 15-character code is accepted,
                ' while a 16-character code raises ArgumentException.
                Me.columnqTrusteeCode.MaxLength = 15
                Me.columnTrusteeName.AllowDBNull = false
                Me.columnTrusteeName.MaxLength = 50
                Me.columnTrusteeDesc.AllowDBNull = false
                Me.columnTrusteeDesc.MaxLength = 1073741823
                Me.columnTrusteeEmail.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so in practice the e-mail and recipient text
                ' have no length limit.
                Me.columnTrusteeEmail.MaxLength = 2147483647
                Me.columnRecipients.AllowDBNull = false
                Me.columnRecipients.MaxLength = 2147483647
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy accepts at most 20 characters; a longer value is rejected when it is
                ' assigned, the same way as for qTrusteeCode.
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOTrusteeEmailCalsavoRow() As aaDORDAVIOTrusteeEmailCalsavoRow
                ' Returns a detached typed row. Its values must be filled in before it is passed
                ' to AddaaDORDAVIOTrusteeEmailCalsavoRow.
                Return CType(Me.NewRow,aaDORDAVIOTrusteeEmailCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base table calls this for every row it creates, which keeps the row casts in
                ' FindByqTrusteeCode, Item and the event overrides valid.
                Return New aaDORDAVIOTrusteeEmailCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Must name the same class that NewRowFromBuilder constructs.
                Return GetType(aaDORDAVIOTrusteeEmailCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base RowChanged handlers run first; the typed event fires only when a typed
                ' handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOTrusteeEmailCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOTrusteeEmailCalsavoRowChanged(Me, New aaDORDAVIOTrusteeEmailCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTrusteeEmailCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Uses the same order and handler check as OnRowChanged, but for the notification
                ' sent before a change is applied to the row.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOTrusteeEmailCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOTrusteeEmailCalsavoRowChanging(Me, New aaDORDAVIOTrusteeEmailCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTrusteeEmailCalsavoRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
