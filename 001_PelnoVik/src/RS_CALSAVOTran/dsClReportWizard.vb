' Nests strongly typed tables inside the dsClReportWizard DataSet so callers read and write rows
' through typed members rather than column-name strings and casts. InitClass creates each table's
' columns and constraints. InitVars re-binds the column fields by name when the columns come from
' elsewhere, after Clone or deserialization, so both must use the same names. Rows pass through
' the typed Add, New and Find helpers into the base Rows collection, and the overridden row
' notifications forward each change to typed events. GetTypedTableSchema supplies the XML schema
' for a table serialized alone, adding the DataSet schema to the shared set unless an identical
' copy is already there.
Imports System.ServiceModel
Imports System.Runtime.Serialization
Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports System.IO


Namespace RS_CALSAVOTran
    
    Partial Public Class dsClReportWizard
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class _ReportWizardTreeDataTable
            Inherits Global.System.Data.TypedTableBase(Of _ReportWizardTreeRow)
            
            ''' <summary>
            ''' Adds a row already built by New_ReportWizardTreeRow; Rows.Add throws if the row
            ''' belongs to another table or is already in this one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_ReportWizardTreeRow(ByVal row As _ReportWizardTreeRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from plain values, adds it, and returns it so the caller can read the
            ''' AWT_ID it was given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_ReportWizardTreeRow(ByVal AWT_Title As String, ByVal AWT_Icon As Integer, ByVal AWT_ToolTip As String, ByVal AWT_AWT_ID As Integer, ByVal AWT_AW_ID As String) As _ReportWizardTreeRow
                Dim row_ReportWizardTreeRow As _ReportWizardTreeRow = CType(Me.NewRow,_ReportWizardTreeRow)
                ' The values must follow the column order set in InitClass: AWT_ID, AWT_Title,
                ' AWT_Icon, AWT_ToolTip, AWT_AWT_ID, AWT_AW_ID. The first slot is Nothing so the
                ' auto-increment supplies AWT_ID; for the first row added to a new empty table
                ' that value is -1.
                Dim columnValuesArray() As Object = New Object() {Nothing, AWT_Title, AWT_Icon, AWT_ToolTip, AWT_AWT_ID, AWT_AW_ID}
                row_ReportWizardTreeRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_ReportWizardTreeRow)
                Return row_ReportWizardTreeRow
            End Function
            
            ''' <summary>
            ''' Searches the primary key created in InitClass through Rows.Find and returns Nothing
            ''' when no row has that key. Rows created locally carry negative keys (-1, -2, ...), so
            ''' they are found with negative values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByAWT_ID(ByVal AWT_ID As Integer) As _ReportWizardTreeRow
                Return CType(Me.Rows.Find(New Object() {AWT_ID}),_ReportWizardTreeRow)
            End Function
            
            ''' <summary>
            ''' The base Clone fills a fresh instance from CreateInstance with copies of the
            ''' columns, so InitVars must re-read the column fields by name; otherwise the typed
            ''' accessors on the clone would not refer to the clone's own columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As _ReportWizardTreeDataTable = CType(MyBase.Clone,_ReportWizardTreeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs an empty table of this class, as
            ''' Clone does.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New _ReportWizardTreeDataTable()
            End Function
            
            ''' <summary>
            ''' Each field is looked up by name in Columns. If no column has that name, the field is
            ''' left Nothing and the typed members that use it fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnAWT_ID = MyBase.Columns("AWT_ID")
                Me.columnAWT_Title = MyBase.Columns("AWT_Title")
                Me.columnAWT_Icon = MyBase.Columns("AWT_Icon")
                Me.columnAWT_ToolTip = MyBase.Columns("AWT_ToolTip")
                Me.columnAWT_AWT_ID = MyBase.Columns("AWT_AWT_ID")
                Me.columnAWT_AW_ID = MyBase.Columns("AWT_AW_ID")
            End Sub
            
            ''' <summary>
            ''' Creates the six columns in the order that Add_ReportWizardTreeRow's value array
            ''' relies on, then sets the key and length rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnAWT_ID = New Global.System.Data.DataColumn("AWT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAWT_ID)
                Me.columnAWT_Title = New Global.System.Data.DataColumn("AWT_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAWT_Title)
                Me.columnAWT_Icon = New Global.System.Data.DataColumn("AWT_Icon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAWT_Icon)
                Me.columnAWT_ToolTip = New Global.System.Data.DataColumn("AWT_ToolTip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAWT_ToolTip)
                Me.columnAWT_AWT_ID = New Global.System.Data.DataColumn("AWT_AWT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAWT_AWT_ID)
                Me.columnAWT_AW_ID = New Global.System.Data.DataColumn("AWT_AW_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAWT_AW_ID)
                ' The true flag makes this unique constraint the table's primary key, which is
                ' what FindByAWT_ID searches.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAWT_ID}, true))
                ' New keys count down from -1, giving -1, -2, -3 and so on. Rows made here
                ' therefore stay apart from any zero or positive keys already loaded.
                Me.columnAWT_ID.AutoIncrement = true
                Me.columnAWT_ID.AutoIncrementSeed = -1
                Me.columnAWT_ID.AutoIncrementStep = -1
                ' AWT_ID may not be DBNull and is read-only, so callers do not assign it once the
                ' row holds its generated value.
                Me.columnAWT_ID.AllowDBNull = false
                Me.columnAWT_ID.ReadOnly = true
                Me.columnAWT_ID.Unique = true
                ' Longer strings make the assignment throw: AWT_Title and AWT_AW_ID take up to 50
                ' characters, AWT_ToolTip up to 200.
                Me.columnAWT_Title.MaxLength = 50
                Me.columnAWT_ToolTip.MaxLength = 200
                Me.columnAWT_AW_ID.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns an empty row that already holds its generated key but is not yet in Rows.
            ''' Fill it, then pass it to Add_ReportWizardTreeRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_ReportWizardTreeRow() As _ReportWizardTreeRow
                Return CType(Me.NewRow,_ReportWizardTreeRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this for every row it creates, so each row in this table is a
            ''' _ReportWizardTreeRow and the casts in the typed members hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New _ReportWizardTreeRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, matching the class NewRowFromBuilder
            ''' returns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_ReportWizardTreeRow)
            End Function
            
            ''' <summary>
            ''' The base notification runs first, so plain RowChanged handlers see the change before
            ''' typed subscribers. Typed subscribers get the same row, cast to _ReportWizardTreeRow,
            ''' and the same action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me._ReportWizardTreeRowChangedEvent) Is Nothing) Then
                    RaiseEvent _ReportWizardTreeRowChanged(Me, New _ReportWizardTreeRowChangeEvent(CType(e.Row,_ReportWizardTreeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the change is applied. An exception thrown by a handler of either the
            ''' plain or the typed event propagates to the code that made the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me._ReportWizardTreeRowChangingEvent) Is Nothing) Then
                    RaiseEvent _ReportWizardTreeRowChanging(Me, New _ReportWizardTreeRowChangeEvent(CType(e.Row,_ReportWizardTreeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Once a row is deleted, its current values can no longer be read, only its original
            ''' version, so typed handlers must not read its fields the usual way.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me._ReportWizardTreeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _ReportWizardTreeRowDeleted(Me, New _ReportWizardTreeRowChangeEvent(CType(e.Row,_ReportWizardTreeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the deletion while the row's values are still readable, in the same
            ''' base-then-typed order as the other notifications.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me._ReportWizardTreeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _ReportWizardTreeRowDeleting(Me, New _ReportWizardTreeRowChangeEvent(CType(e.Row,_ReportWizardTreeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table as Delete followed by AcceptChanges
            ''' would. No pending deletion is left for a later save, so use the row's Delete when
            ''' one is needed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_ReportWizardTreeRow(ByVal row As _ReportWizardTreeRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the schema type for this table when it is serialized alone. The type is a
            ''' sequence of a lax any element for inline schemas, followed by a required diffgram
            ''' element. Fixed namespace and tableTypeName attributes name the DataSet namespace and
            ''' this table class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A temporary DataSet instance supplies both the namespace for the fixed attribute
                ' and the full DataSet schema.
                Dim ds As dsClReportWizard = New dsClReportWizard()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny marks an element as unbounded, so zero or
                ' more inline schema elements are allowed.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' A minimum of one makes the diffgram element required.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_ReportWizardTreeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Every schema already registered in xs under the same target namespace is written
                ' out and compared with the DataSet schema byte for byte. An identical one means
                ' the schema is present, and the type is returned without adding a duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written, while s1 keeps the
                            ' DataSet schema for every comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first, so the byte loop runs only on possible
                            ' matches. For example, 1200 bytes against 1180 moves straight to the
                            ' next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first differing byte or at the end of s1.
                                ' Only a full run to the end means every byte matched.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs whether the search returns early, finishes or throws, so both
                        ' memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has nothing under the namespace or no byte-identical copy, so
                ' the DataSet schema is registered here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIORptAttributeTypeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIORptAttributeTypeCalsavoRow)
            
            ''' <summary>
            ''' Sets the table name, then runs InitClass between BeginInit and EndInit so column and
            ''' constraint setup is treated as one initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIORptAttributeTypeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Wraps the settings of an existing table when it is taken in as this typed class.
            ''' Case sensitivity, locale and namespace are copied only where the source differs from
            ''' its DataSet, so values it simply inherits stay inherited; prefix and minimum
            ''' capacity are copied as they are. No columns or rows are copied here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString text, so two culture objects with the
                ' same name count as equal.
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
            ''' The base constructor restores the columns and rows from the serialized data.
            ''' InitClass does not run on this path, so InitVars binds the column fields to the
            ''' restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the field bound by InitClass or InitVars, letting
            ''' callers use the column in expressions, sorting or binding without naming it by
            ''' string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptAttributeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRptAttribute
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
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
            ''' Equals Rows.Count, deleted rows still in the table included. Browsable(false) keeps
            ''' it out of designer property lists.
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
            ''' Returns the row at that position, cast to the typed class. An index outside 0 to
            ''' Count - 1 throws from Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIORptAttributeTypeCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIORptAttributeTypeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed events named after the base row notifications, with
            ''' aaDORDAVIORptAttributeTypeCalsavoRowChangeEventHandler as the handler type a
            ''' subscriber must match.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptAttributeTypeCalsavoRowChanging As aaDORDAVIORptAttributeTypeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptAttributeTypeCalsavoRowChanged As aaDORDAVIORptAttributeTypeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptAttributeTypeCalsavoRowDeleting As aaDORDAVIORptAttributeTypeCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
