' Defines typed ADO.NET tables nested in the dsCALSAVOGeneral DataSet. It covers row plumbing and
' XML-schema support for the ungroup-report-ID table, and the full definition of the six-column
' _ReportWizardTree table. The base DataTable creates rows through NewRowFromBuilder, so every row
' is the typed class, and its change notifications pass through the OnRow* overrides into typed
' events that carry the typed row. The cached column fields are set by InitClass when a table is
' built fresh, and by InitVars when columns already exist after deserialization or Clone. The
' typed column properties return those fields, so any path that rebuilds columns must rebind them.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_Common
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        Partial Public Class paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable
            Inherits TypedTableBase(Of paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
            
            ''' <summary>
            ''' The base table calls this whenever it creates a row, for example from NewRow, so
            ''' every row in the table is the typed class and the CType casts in the event overrides
            ''' below succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, so that row arrays built by the base
            ''' table use the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChanged(Me, New paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEvent(CType(e.Row,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChanging(Me, New paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEvent(CType(e.Row,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowDeletedEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowDeleted(Me, New paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEvent(CType(e.Row,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowDeletingEvent) Is Nothing) Then
                    RaiseEvent paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowDeleting(Me, New paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEvent(CType(e.Row,paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepaaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow(ByVal row As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the XSD wildcard optional and
                ' unbounded.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram wildcard must occur at least once and keeps the default maximum of
                ' one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "paaDORDAVIORepWizCALSAVOSelectUngroupReportIDDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when xs already holds schemas for the DataSet's
                ' target namespace. Otherwise control goes straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1 and then compared against
                        ' each candidate in turn.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate so that an earlier, longer
                            ' schema leaves no bytes behind.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter. A 4,000-byte s1 against a
                            ' 3,998-byte candidate is skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads byte pairs in step and stops at the first pair that
                                ' differs or when s1 runs out. The check below treats s1 having
                                ' reached its end as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' On a match the existing schema is reused and dsSchema is not
                                    ' added, so xs doesn't get a second copy for the same
                                    ' namespace.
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
                ' Reached when xs had no schema for the namespace or no candidate matched. The
                ' DataSet schema is added, and the same complex type is returned as in the match
                ' case.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _ReportWizardTreeDataTable
            Inherits TypedTableBase(Of _ReportWizardTreeRow)
            
            ''' <summary>
            ''' The cached column references stay Nothing until InitClass or InitVars runs, and the
            ''' typed column properties and row accessors depend on them being set.
            ''' </summary>
            Private columnAWT_ID As DataColumn
            
            Private columnAWT_Title As DataColumn
            
            Private columnAWT_Icon As DataColumn
            
            Private columnAWT_ToolTip As DataColumn
            
            Private columnAWT_AWT_ID As DataColumn
            
            Private columnAWT_AW_ID As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_ReportWizardTree"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet's values. Otherwise the settings are left to follow the DataSet
                ' this table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, so a table set to "de-DE" inside an
                ' "en-US" DataSet gets its own Locale.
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
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_IDColumn() As DataColumn
                Get
                    Return Me.columnAWT_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_TitleColumn() As DataColumn
                Get
                    Return Me.columnAWT_Title
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_IconColumn() As DataColumn
                Get
                    Return Me.columnAWT_Icon
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_ToolTipColumn() As DataColumn
                Get
                    Return Me.columnAWT_ToolTip
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_AWT_IDColumn() As DataColumn
                Get
                    Return Me.columnAWT_AWT_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AWT_AW_IDColumn() As DataColumn
                Get
                    Return Me.columnAWT_AW_ID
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _ReportWizardTreeRow
                Get
                    Return CType(Me.Rows(index),_ReportWizardTreeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the OnRow* overrides, each after its untyped
            ''' base event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _ReportWizardTreeRowChanging As _ReportWizardTreeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _ReportWizardTreeRowChanged As _ReportWizardTreeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _ReportWizardTreeRowDeleting As _ReportWizardTreeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _ReportWizardTreeRowDeleted As _ReportWizardTreeRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_ReportWizardTreeRow(ByVal row As _ReportWizardTreeRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_ReportWizardTreeRow(ByVal AWT_Title As String, ByVal AWT_Icon As Integer, ByVal AWT_ToolTip As String, ByVal AWT_AWT_ID As Integer, ByVal AWT_AW_ID As String) As _ReportWizardTreeRow
                Dim row_ReportWizardTreeRow As _ReportWizardTreeRow = CType(Me.NewRow,_ReportWizardTreeRow)
                ' The first slot is Nothing so that the auto-increment AWT_ID column supplies the
                ' key. With seed and step of -1, successive rows get -1, -2, -3. A title over 50
                ' characters fails the MaxLength check.
                Dim columnValuesArray() As Object = New Object() {Nothing, AWT_Title, AWT_Icon, AWT_ToolTip, AWT_AWT_ID, AWT_AW_ID}
                row_ReportWizardTreeRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_ReportWizardTreeRow)
                Return row_ReportWizardTreeRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByAWT_ID(ByVal AWT_ID As Integer) As _ReportWizardTreeRow
                Return CType(Me.Rows.Find(New Object() {AWT_ID}),_ReportWizardTreeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As _ReportWizardTreeDataTable = CType(MyBase.Clone,_ReportWizardTreeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New _ReportWizardTreeDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnAWT_ID = MyBase.Columns("AWT_ID")
                Me.columnAWT_Title = MyBase.Columns("AWT_Title")
                Me.columnAWT_Icon = MyBase.Columns("AWT_Icon")
                Me.columnAWT_ToolTip = MyBase.Columns("AWT_ToolTip")
                Me.columnAWT_AWT_ID = MyBase.Columns("AWT_AWT_ID")
                Me.columnAWT_AW_ID = MyBase.Columns("AWT_AW_ID")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnAWT_ID = New DataColumn("AWT_ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAWT_ID)
                Me.columnAWT_Title = New DataColumn("AWT_Title", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAWT_Title)
                Me.columnAWT_Icon = New DataColumn("AWT_Icon", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAWT_Icon)
                Me.columnAWT_ToolTip = New DataColumn("AWT_ToolTip", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAWT_ToolTip)
                Me.columnAWT_AWT_ID = New DataColumn("AWT_AWT_ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAWT_AWT_ID)
                Me.columnAWT_AW_ID = New DataColumn("AWT_AW_ID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAWT_AW_ID)
                ' The true argument makes this unique constraint the table's primary key, which
                ' FindByAWT_ID relies on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnAWT_ID}, true))
                Me.columnAWT_ID.AutoIncrement = true
                ' A negative seed and step make locally generated keys run -1, -2, -3, so they
                ' stay below zero.
                Me.columnAWT_ID.AutoIncrementSeed = -1
                Me.columnAWT_ID.AutoIncrementStep = -1
                Me.columnAWT_ID.AllowDBNull = false
                ' AWT_ID can't be reassigned on a row already in the table. The key comes only
                ' from auto-increment or from loaded data, and AllowDBNull false means it can
                ' never be null.
                Me.columnAWT_ID.ReadOnly = true
                Me.columnAWT_ID.Unique = true
                ' MaxLength is enforced on assignment. Values longer than 50, 200 and 50
                ' characters are rejected for the three string columns.
                Me.columnAWT_Title.MaxLength = 50
                Me.columnAWT_ToolTip.MaxLength = 200
                Me.columnAWT_AW_ID.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_ReportWizardTreeRow() As _ReportWizardTreeRow
                Return CType(Me.NewRow,_ReportWizardTreeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _ReportWizardTreeRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(_ReportWizardTreeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base event fires first, and the typed event args are allocated only when a
                ' typed handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me._ReportWizardTreeRowChangedEvent) Is Nothing) Then
                    RaiseEvent _ReportWizardTreeRowChanged(Me, New _ReportWizardTreeRowChangeEvent(CType(e.Row,_ReportWizardTreeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the proposed change is applied, so typed handlers see the row while
                ' the edit is pending.
                MyBase.OnRowChanging(e)
                If (Not (Me._ReportWizardTreeRowChangingEvent) Is Nothing) Then
                    RaiseEvent _ReportWizardTreeRowChanging(Me, New _ReportWizardTreeRowChangeEvent(CType(e.Row,_ReportWizardTreeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Here the row is already Deleted, so only its original values can be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me._ReportWizardTreeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _ReportWizardTreeRowDeleted(Me, New _ReportWizardTreeRowChangeEvent(CType(e.Row,_ReportWizardTreeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires while the row still has readable current values, just before it is marked
                ' Deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me._ReportWizardTreeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _ReportWizardTreeRowDeleting(Me, New _ReportWizardTreeRowChangeEvent(CType(e.Row,_ReportWizardTreeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_ReportWizardTreeRow(ByVal row As _ReportWizardTreeRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
