' Defines the typed tables nested in the dsCALSAVOGeneral DataSet. The first table holds pairs of
' qRptName and sp_Name strings, keyed on the pair. The second table exposes the LimitType,
' ABFCorpEvent, LimitPercentage, KeyInDate and KeyInBy columns. Each table is built one of two
' ways. A new table gets its name, and InitClass runs inside BeginInit/EndInit to create its
' columns and constraints. A table restored from serialization or produced by Clone instead calls
' InitVars, which rebinds the column fields by name to columns that already exist. Row events are
' passed on as typed events, and GetTypedTableSchema supplies the XML schema type and adds the
' DataSet schema to the caller's schema set.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Windows.Forms
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        ''' <summary>
        ''' Table of report-name and stored-procedure-name pairs; the pair is the primary key, so
        ''' each combination can appear once while either value alone may repeat.
        ''' </summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class aaDORDAVIORptDataDependencyListDataTable
            Inherits TypedTableBase(Of aaDORDAVIORptDataDependencyListRow)
            
            ''' <summary>
            ''' Set by InitClass for a new table and by InitVars for a deserialized or cloned one;
            ''' qRptNameColumn returns this field, so it must point at the column actually held in
            ''' Columns.
            ''' </summary>
            Private columnqRptName As DataColumn
            
            ''' <summary>
            ''' Bound the same way as columnqRptName; returned by sp_NameColumn.
            ''' </summary>
            Private columnsp_Name As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIORptDataDependencyList"
                ' InitClass runs between BeginInit and EndInit, so the columns, the unique
                ' constraint and the column rules are set up as one initialization step before the
                ' table is used.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are overridden only when they differ from
                ' the owning DataSet, so otherwise this table keeps taking those values from
                ' whatever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString culture names, so "en-US" against "en-GB"
                ' differs and the table's own locale is kept.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
                ' above.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' then points the column fields at them; without it both accessors would return
                ' Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptNameColumn() As DataColumn
                Get
                    Return Me.columnqRptName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property sp_NameColumn() As DataColumn
                Get
                    Return Me.columnsp_Name
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts everything in Rows, which includes rows marked Deleted until their
                    ' changes are accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIORptDataDependencyListRow
                Get
                    ' An index outside 0 to Count-1 fails in Rows(index) before the cast.
                    Return CType(Me.Rows(index),aaDORDAVIORptDataDependencyListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised by the OnRowChanging override after the base event, carrying the row already
            ''' cast to the typed row class.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptDataDependencyListRowChanging As aaDORDAVIORptDataDependencyListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptDataDependencyListRowChanged As aaDORDAVIORptDataDependencyListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptDataDependencyListRowDeleting As aaDORDAVIORptDataDependencyListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptDataDependencyListRowDeleted As aaDORDAVIORptDataDependencyListRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIORptDataDependencyListRow(ByVal row As aaDORDAVIORptDataDependencyListRow)
                ' The row must come from this table's NewRow; a key pair already present raises a
                ' ConstraintException and the row is not added.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIORptDataDependencyListRow(ByVal qRptName As String, ByVal sp_Name As String) As aaDORDAVIORptDataDependencyListRow
                ' NewRow goes through NewRowFromBuilder, so the result is the typed row; ItemArray
                ' values follow column order, qRptName then sp_Name.
                Dim rowaaDORDAVIORptDataDependencyListRow As aaDORDAVIORptDataDependencyListRow = CType(Me.NewRow,aaDORDAVIORptDataDependencyListRow)
                Dim columnValuesArray() As Object = New Object() {qRptName, sp_Name}
                ' A value longer than its MaxLength is rejected here, for example a 51-character
                ' qRptName. A Nothing value becomes DBNull and then fails the not-null rule when
                ' the row is added.
                rowaaDORDAVIORptDataDependencyListRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIORptDataDependencyListRow)
                Return rowaaDORDAVIORptDataDependencyListRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRptNamesp_Name(ByVal qRptName As String, ByVal sp_Name As String) As aaDORDAVIORptDataDependencyListRow
                ' Searches the primary key set by Constraint1, with the values in key order
                ' qRptName then sp_Name, and returns Nothing when no row matches; string matching
                ' follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qRptName, sp_Name}),aaDORDAVIORptDataDependencyListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the copy through CreateInstance; InitVars then rebinds the
                ' fields by name so the clone's accessors return the clone's own columns.
                Dim cln As aaDORDAVIORptDataDependencyListDataTable = CType(MyBase.Clone,aaDORDAVIORptDataDependencyListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this whenever it needs an empty table of the same type,
                ' such as in Clone, so the result can be cast back to this class.
                Return New aaDORDAVIORptDataDependencyListDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The lookups are by name and must match the names used in InitClass exactly; an
                ' unknown name leaves the field Nothing.
                Me.columnqRptName = MyBase.Columns("qRptName")
                Me.columnsp_Name = MyBase.Columns("sp_Name")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column serialize as a child element of its row in
                ' XML.
                Me.columnqRptName = New DataColumn("qRptName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptName)
                Me.columnsp_Name = New DataColumn("sp_Name", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnsp_Name)
                ' The True argument makes this constraint the primary key. For example,
                ' ("R1","sp_a") and ("R1","sp_b") can both exist, but a second ("R1","sp_a") is
                ' rejected.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqRptName, Me.columnsp_Name}, true))
                ' Both columns reject DBNull, and the length limits (50 for qRptName, 150 for
                ' sp_Name) are checked whenever a value is assigned.
                Me.columnqRptName.AllowDBNull = false
                Me.columnqRptName.MaxLength = 50
                Me.columnsp_Name.AllowDBNull = false
                Me.columnsp_Name.MaxLength = 150
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIORptDataDependencyListRow() As aaDORDAVIORptDataDependencyListRow
                ' The new row stays detached until it is passed to
                ' AddaaDORDAVIORptDataDependencyListRow, so it is not checked against the key or null
                ' rules before then.
                Return CType(Me.NewRow,aaDORDAVIORptDataDependencyListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every NewRow call ends here, which is how rows created by this table are always
                ' of the typed row class.
                Return New aaDORDAVIORptDataDependencyListRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base table so that row arrays it creates use
                ' that type.
                Return GetType(aaDORDAVIORptDataDependencyListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base RowChanged handlers run first, then the typed event is raised with the
                ' same row and action.
                MyBase.OnRowChanged(e)
                RaiseEvent aaDORDAVIORptDataDependencyListRowChanged(Me, New aaDORDAVIORptDataDependencyListRowChangeEvent(CType(e.Row,aaDORDAVIORptDataDependencyListRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Runs before the change is applied; an exception thrown by a handler of either
                ' event propagates out of the call that is changing the row.
                RaiseEvent aaDORDAVIORptDataDependencyListRowChanging(Me, New aaDORDAVIORptDataDependencyListRowChangeEvent(CType(e.Row,aaDORDAVIORptDataDependencyListRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' By the time this event fires, the row is in the Deleted state, so handlers
                ' cannot read its current values.
                RaiseEvent aaDORDAVIORptDataDependencyListRowDeleted(Me, New aaDORDAVIORptDataDependencyListRowChangeEvent(CType(e.Row,aaDORDAVIORptDataDependencyListRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent aaDORDAVIORptDataDependencyListRowDeleting(Me, New aaDORDAVIORptDataDependencyListRowChangeEvent(CType(e.Row,aaDORDAVIORptDataDependencyListRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIORptDataDependencyListRow(ByVal row As aaDORDAVIORptDataDependencyListRow)
                ' Rows.Remove removes the row outright instead of marking it Deleted, so no
                ' pending delete is left for a later update to act on.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Called through XmlSchemaProviderAttribute when XML serialization needs this
                ' table's schema type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' This new DataSet instance is used only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded maximum occurrence.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires exactly one element from the diffgram namespace.
                ' Both wildcards use lax processing, so their content is validated only where a
                ' schema for it is known.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attributes record the DataSet namespace and this table's type name.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIORptDataDependencyListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is added to xs only when no schema already registered under
                ' the same target namespace matches it byte for byte, which keeps repeated calls
                ' from adding duplicates.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once to s1, and each candidate schema is
                        ' rewritten into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate, so bytes left from an earlier
                            ' candidate cannot affect the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips most candidates cheaply; for example,
                            ' 1200 bytes against 1201 goes straight to the next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first differing pair
                                ' of bytes or when s1 runs out; the loop body is empty because the
                                ' work happens in the condition.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned without adding the schema again.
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
                ' No matching schema was found, so the DataSet schema is registered before the
                ' type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOPriceChangeLimitCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOPriceChangeLimitCalsavoRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' Built the same way as the first table: it sets the name, then runs InitClass
                ' between BeginInit and EndInit.
                Me.TableName = "aaDORDAVIOPriceChangeLimitCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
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
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' As in the first table, InitVars must run after the base restores the columns, so
                ' the accessors return real columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LimitTypeColumn() As DataColumn
                Get
                    ' These accessors return fields that InitClass or InitVars must bind; they
                    ' return Nothing until one of those has run.
                    Return Me.columnLimitType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ABFCorpEventColumn() As DataColumn
                Get
                    Return Me.columnABFCorpEvent
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LimitPercentageColumn() As DataColumn
                Get
                    Return Me.columnLimitPercentage
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked Deleted but not yet
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOPriceChangeLimitCalsavoRow
                Get
                    ' An index outside the rows in Rows fails before the cast to the typed row.
                    Return CType(Me.Rows(index),aaDORDAVIOPriceChangeLimitCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of the base RowChanging event, following the pattern of the first
            ''' table.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOPriceChangeLimitCalsavoRowChanging As aaDORDAVIOPriceChangeLimitCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
