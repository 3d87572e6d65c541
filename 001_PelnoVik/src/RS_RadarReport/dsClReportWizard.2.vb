' Defines two strongly typed tables inside a typed DataSet: a six-column tree table with an
' auto-numbered integer key, and a four-column report attribute table. The tree table is the full
' pattern: InitClass creates the columns and key, InitVars re-binds the column fields after
' cloning, the row-change overrides forward base events to typed events, and GetTypedTableSchema
' supplies the XML schema when the table is serialized. Rows enter the tree table either as values
' through Add_ReportWizardTreeRow or as a detached row from New_ReportWizardTreeRow that is then
' added. The attribute table has three constructors: one builds it empty, one copies settings from
' another table, and one restores it from serialized data.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_RadarReport
    
    Partial Public Class dsClReportWizard
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _ReportWizardTreeDataTable
            Inherits Global.System.Data.TypedTableBase(Of _ReportWizardTreeRow)
            
            
            
            
            
            ''' <summary>
            ''' Attaches a row that was built separately, usually one returned by
            ''' New_ReportWizardTreeRow. Rows.Add checks the unique key on AWT_ID, so a row whose
            ''' AWT_ID duplicates an existing row raises a constraint exception and is not added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_ReportWizardTreeRow(ByVal row As _ReportWizardTreeRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, then returns it so the caller can read the
            ''' AWT_ID it was given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_ReportWizardTreeRow(ByVal AWT_Title As String, ByVal AWT_Icon As Integer, ByVal AWT_ToolTip As String, ByVal AWT_AWT_ID As Integer, ByVal AWT_AW_ID As String) As _ReportWizardTreeRow
                Dim row_ReportWizardTreeRow As _ReportWizardTreeRow = CType(Me.NewRow,_ReportWizardTreeRow)
                ' The array's order must match the column order set up in InitClass: AWT_ID,
                ' Title, Icon, ToolTip, AWT_AWT_ID, AW_ID. The Nothing in the AWT_ID slot leaves
                ' that column's auto-increment value in place, so in a fresh table the first row
                ' added this way gets -1 and the next gets -2.
                Dim columnValuesArray() As Object = New Object() {Nothing, AWT_Title, AWT_Icon, AWT_ToolTip, AWT_AWT_ID, AWT_AW_ID}
                row_ReportWizardTreeRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_ReportWizardTreeRow)
                Return row_ReportWizardTreeRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByAWT_ID(ByVal AWT_ID As Integer) As _ReportWizardTreeRow
                ' Rows.Find searches on the primary key, which InitClass sets to AWT_ID. The
                ' result is Nothing when no row has that key, so callers must check before using
                ' it.
                Return CType(Me.Rows.Find(New Object() {AWT_ID}),_ReportWizardTreeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone makes the new instance through CreateInstance and copies only the
                ' schema, not the rows. InitVars then points the typed column fields at the
                ' clone's own columns, so its typed accessors do not reach back into this table.
                Dim cln As _ReportWizardTreeDataTable = CType(MyBase.Clone,_ReportWizardTreeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New _ReportWizardTreeDataTable()
            End Function
            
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
                ' The final True makes this constraint the table's primary key, which FindByAWT_ID
                ' and Rows.Find rely on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAWT_ID}, true))
                Me.columnAWT_ID.AutoIncrement = true
                ' A seed and step of -1 make the generated keys run -1, -2, -3 and so on for rows
                ' created in this table.
                Me.columnAWT_ID.AutoIncrementSeed = -1
                Me.columnAWT_ID.AutoIncrementStep = -1
                Me.columnAWT_ID.AllowDBNull = false
                ' Once a row has been added, its AWT_ID cannot be assigned again, so the generated
                ' key stays fixed.
                Me.columnAWT_ID.ReadOnly = true
                Me.columnAWT_ID.Unique = true
                ' These limits are enforced on assignment: a 51-character title, or a
                ' 201-character tooltip, is rejected with an exception rather than cut short.
                Me.columnAWT_Title.MaxLength = 50
                Me.columnAWT_ToolTip.MaxLength = 200
                Me.columnAWT_AW_ID.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_ReportWizardTreeRow() As _ReportWizardTreeRow
                ' NewRow returns a detached row that already holds defaults and the next AWT_ID.
                ' It only becomes part of the table after it is passed to Add_ReportWizardTreeRow.
                Return CType(Me.NewRow,_ReportWizardTreeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New _ReportWizardTreeRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_ReportWizardTreeRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me._ReportWizardTreeRowChangedEvent) Is Nothing) Then
                    RaiseEvent _ReportWizardTreeRowChanged(Me, New _ReportWizardTreeRowChangeEvent(CType(e.Row,_ReportWizardTreeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me._ReportWizardTreeRowChangingEvent) Is Nothing) Then
                    RaiseEvent _ReportWizardTreeRowChanging(Me, New _ReportWizardTreeRowChangeEvent(CType(e.Row,_ReportWizardTreeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me._ReportWizardTreeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _ReportWizardTreeRowDeleted(Me, New _ReportWizardTreeRowChangeEvent(CType(e.Row,_ReportWizardTreeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me._ReportWizardTreeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _ReportWizardTreeRowDeleting(Me, New _ReportWizardTreeRowChangeEvent(CType(e.Row,_ReportWizardTreeRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_ReportWizardTreeRow(ByVal row As _ReportWizardTreeRow)
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' This dataset instance is created only to read its namespace and its serializable
                ' schema. It holds no rows.
                Dim ds As dsClReportWizard = New dsClReportWizard()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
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
                ' When a schema with the same target namespace is already registered, each
                ' candidate is compared byte for byte with this one. Only an identical schema
                ' prevents a second copy from being added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clearing s2 before each write keeps leftover bytes from a longer
                            ' earlier candidate out of the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot be identical, so the byte loop
                            ' runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams together until s1 ends or a pair of bytes
                                ' differs. ReadByte advances the position even on a mismatch, so
                                ' with two 100-byte schemas that differ at byte 40, the loop stops
                                ' with Position 40, not 100, and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the function
                                ' returns without adding a duplicate schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was not registered or no registered schema matched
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
        Partial Public Class aaDORDAVIORptAttributeTypeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIORptAttributeTypeCalsavoRow)
            
            ''' <summary>
            ''' Column references returned as they are by the matching ...Column properties below.
            ''' </summary>
            Private columnqRptAttribute As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before InitClass. BeginInit and EndInit put off the
                ' table's initialization until all columns and constraints have been defined.
                MyBase.New
                Me.TableName = "aaDORDAVIORptAttributeTypeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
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
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIORptAttributeTypeCalsavoRow
                Get
                    ' Valid indexes run from 0 to Count - 1. Any other index throws instead of
                    ' returning Nothing. Rows marked Deleted are also returned.
                    Return CType(Me.Rows(index),aaDORDAVIORptAttributeTypeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of the base RowChanging event, declared with this table's own
            ''' handler type. The two events below follow the same pattern for RowChanged and
            ''' RowDeleting.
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
