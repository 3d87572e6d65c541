' Defines typed DataTable classes nested in the dsCALSAVOGeneral DataSet, each exposing its string
' columns, rows and row events through typed members instead of untyped DataColumn and DataRow
' access. The public constructor of each table sets the table name and builds columns and
' constraints inside BeginInit/EndInit. The deserialization constructor and Clone instead rebind
' the cached column fields by name through InitVars, so those fields stay in step with whichever
' columns the table actually holds. NewRowFromBuilder makes every row the typed row class, and the
' typed change events depend on that when they cast e.Row. GetTypedTableSchema describes a table
' for XML serialization and adds the DataSet's schema to the caller's XmlSchemaSet unless an
' identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _ReportWizardTreeDataTable
            Inherits Global.System.Data.TypedTableBase(Of _ReportWizardTreeRow)
            
            ''' <summary>
            ''' Builds the XML schema type for _ReportWizardTreeDataTable as a sequence of two
            ''' wildcards plus two fixed attributes, and makes sure xs holds the schema of a
            ''' dsCALSAVOGeneral so that type can be resolved against it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema; nothing is stored in it.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' First wildcard: zero to unbounded elements from the XML Schema namespace
                ' (Decimal.MaxValue stands for unbounded), processed laxly, leaving room for an
                ' inline schema ahead of the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' Second wildcard: exactly one element from the diffgram namespace, because
                ' MinOccurs is 1 and MaxOccurs keeps its default of 1.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace attribute ties the type to the DataSet's namespace, so it
                ' matches whatever Namespace the DataSet constructor assigns.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed tableTypeName lets a reader tell which typed table class the XML
                ' belongs to.
                attribute2.FixedValue = "_ReportWizardTreeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already has schemas in the same target namespace is a duplicate
                ' check needed; otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1; each candidate is written
                        ' into s2, which is emptied with SetLength(0) first so earlier candidates
                        ' leave no bytes behind.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch skips the byte loop entirely, because schemas of
                            ' different serialized size cannot be the same copy.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first unequal byte
                                ' or at the end of s1; for two 3-byte streams whose first bytes
                                ' differ, the loop stops with s1.Position at 1, not 3, so this
                                ' candidate is passed over.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Returning here leaves xs unchanged, which keeps a second copy of
                                ' the same schema out of the set when several tables are
                                ' serialized together.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams whether the method returns
                        ' from inside the loop or falls through after checking every candidate.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent from xs or no existing schema there
                ' compared as equal; adding dsSchema makes the DataSet's definitions available
                ' alongside the returned type.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        ''' <summary>
        ''' Typed table with three required string columns, where qRptType is the primary key;
        ''' XmlSchemaProviderAttribute points XML serialization at the shared GetTypedTableSchema
        ''' below.
        ''' </summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class aaDORDAVIORptTypeCALSAVODataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIORptTypeCALSAVORow)
            
            ''' <summary>
            ''' Cached column reference, assigned by InitClass in the public constructor or by
            ''' InitVars after deserialization or Clone; it is Nothing until one of those runs.
            ''' </summary>
            Private columnqRptType As Global.System.Data.DataColumn
            
            Private columnvaDesc As Global.System.Data.DataColumn
            
            Private columnvaAssociate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TableName is set before InitClass, and BeginInit/EndInit bracket the column and
            ''' constraint setup so the table is finished only after all of it is in place.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIORptTypeCALSAVO"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source table's DataSet, so values the source merely inherited are inherited
                ' again here rather than fixed on this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, which compares culture names rather than
                ' object references.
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
            ''' The base constructor restores columns, constraints and rows from the serialized
            ''' data; InitVars then binds the cached fields to those restored columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached field rather than looking the column up by name, so the value is
            ''' only as current as the last InitClass or InitVars call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRptType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaAssociateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaAssociate
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
            ''' accepted.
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
            ''' Indexes Rows directly, so an out-of-range index throws from the row collection; the
            ''' cast holds because every row here comes from NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIORptTypeCALSAVORow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIORptTypeCALSAVORow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised only by the OnRow overrides below and only when at
            ''' least one handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptTypeCALSAVORowChanging As aaDORDAVIORptTypeCALSAVORowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptTypeCALSAVORowChanged As aaDORDAVIORptTypeCALSAVORowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptTypeCALSAVORowDeleting As aaDORDAVIORptTypeCALSAVORowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptTypeCALSAVORowDeleted As aaDORDAVIORptTypeCALSAVORowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built by NewaaDORDAVIORptTypeCALSAVORow; a row that already belongs to a
            ''' table is rejected by Rows.Add, and the qRptType key and null rules are checked at
            ''' this point.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIORptTypeCALSAVORow(ByVal row As aaDORDAVIORptTypeCALSAVORow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one step. Adding ("A","x","y") and then ("A","z","w") fails
            ''' on the second call, because Constraint1 makes qRptType unique.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIORptTypeCALSAVORow(ByVal qRptType As String, ByVal vaDesc As String, ByVal vaAssociate As String) As aaDORDAVIORptTypeCALSAVORow
                Dim rowaaDORDAVIORptTypeCALSAVORow As aaDORDAVIORptTypeCALSAVORow = CType(Me.NewRow,aaDORDAVIORptTypeCALSAVORow)
                ' The array order must match the column order created in InitClass: qRptType,
                ' vaDesc, vaAssociate.
                Dim columnValuesArray() As Object = New Object() {qRptType, vaDesc, vaAssociate}
                ' A Nothing entry in ItemArray takes the column default, which is DBNull here, so
                ' Rows.Add then rejects it because all three columns disallow DBNull.
                rowaaDORDAVIORptTypeCALSAVORow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIORptTypeCALSAVORow)
                Return rowaaDORDAVIORptTypeCALSAVORow
            End Function
            
            ''' <summary>
            ''' Looks the key up through the primary key that Constraint1 sets; returns Nothing when
            ''' no row has that qRptType.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRptType(ByVal qRptType As String) As aaDORDAVIORptTypeCALSAVORow
                Return CType(Me.Rows.Find(New Object() {qRptType}),aaDORDAVIORptTypeCALSAVORow)
            End Function
            
            ''' <summary>
            ''' The base Clone builds the new table through CreateInstance and copies the schema;
            ''' InitVars then points the clone's fields at its own columns, otherwise they would
            ''' still be Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As aaDORDAVIORptTypeCALSAVODataTable = CType(MyBase.Clone,aaDORDAVIORptTypeCALSAVODataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base DataTable operations such as Clone create this typed class rather than a
            ''' plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaDORDAVIORptTypeCALSAVODataTable()
            End Function
            
            ''' <summary>
            ''' Binds fields by column name; a name absent from Columns leaves the matching field
            ''' Nothing, and later use of that field then fails.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqRptType = MyBase.Columns("qRptType")
                Me.columnvaDesc = MyBase.Columns("vaDesc")
                Me.columnvaAssociate = MyBase.Columns("vaAssociate")
            End Sub
            
            ''' <summary>
            ''' Columns are added before Constraint1 is created, because the constraint refers to
            ''' columnqRptType and needs it to be in this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqRptType = New Global.System.Data.DataColumn("qRptType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptType)
                Me.columnvaDesc = New Global.System.Data.DataColumn("vaDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaDesc)
                Me.columnvaAssociate = New Global.System.Data.DataColumn("vaAssociate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaAssociate)
                ' The final argument True makes Constraint1 the primary key, which is what
                ' FindByqRptType searches.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqRptType}, true))
                Me.columnqRptType.AllowDBNull = false
                ' Unique repeats what Constraint1 already enforces on qRptType; the column's
                ' single-value rule comes from that constraint.
                Me.columnqRptType.Unique = true
                ' A qRptType longer than 50 characters, or a vaDesc longer than 200, is rejected
                ' when the value is assigned.
                Me.columnqRptType.MaxLength = 50
                Me.columnvaDesc.AllowDBNull = false
                Me.columnvaDesc.MaxLength = 200
                Me.columnvaAssociate.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so vaAssociate has no practical length limit.
                Me.columnvaAssociate.MaxLength = 2147483647
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIORptTypeCALSAVORow() As aaDORDAVIORptTypeCALSAVORow
                ' The new row is detached until it is passed to AddaaDORDAVIORptTypeCALSAVORow.
                Return CType(Me.NewRow,aaDORDAVIORptTypeCALSAVORow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' This override makes NewRow and every row added to this table an
                ' aaDORDAVIORptTypeCALSAVORow instead of a plain DataRow.
                Return New aaDORDAVIORptTypeCALSAVORow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base DataTable, which uses it when it needs
            ''' arrays or instances of this table's row type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIORptTypeCALSAVORow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first and raises the untyped RowChanged event; the typed event
            ''' follows with the same action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIORptTypeCALSAVORowChangedEvent) Is Nothing) Then
                    ' e.Row is cast to the typed row. That cast holds because NewRowFromBuilder
                    ' always creates aaDORDAVIORptTypeCALSAVORow.
                    RaiseEvent aaDORDAVIORptTypeCALSAVORowChanged(Me, New aaDORDAVIORptTypeCALSAVORowChangeEvent(CType(e.Row,aaDORDAVIORptTypeCALSAVORow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Typed Changing handlers run after the base RowChanging handlers and before the
            ''' change is committed to the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIORptTypeCALSAVORowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptTypeCALSAVORowChanging(Me, New aaDORDAVIORptTypeCALSAVORowChangeEvent(CType(e.Row,aaDORDAVIORptTypeCALSAVORow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after deletion, when the row is in the Deleted state; reading current values
            ''' from e.Row at that point throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIORptTypeCALSAVORowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptTypeCALSAVORowDeleted(Me, New aaDORDAVIORptTypeCALSAVORowChangeEvent(CType(e.Row,aaDORDAVIORptTypeCALSAVORow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, while the row's values can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIORptTypeCALSAVORowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptTypeCALSAVORowDeleting(Me, New aaDORDAVIORptTypeCALSAVORowChangeEvent(CType(e.Row,aaDORDAVIORptTypeCALSAVORow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts the change at once, so the removal leaves no
            ''' Deleted row behind for a later update to act on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIORptTypeCALSAVORow(ByVal row As aaDORDAVIORptTypeCALSAVORow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema construction as the _ReportWizardTreeDataTable version; only the fixed
            ''' tableTypeName differs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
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
                ' Names this table class, so XML written for it can be told apart from the other
                ' tables in the DataSet.
                attribute2.FixedValue = "aaDORDAVIORptTypeCALSAVODataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Duplicate check against schemas already in xs, done the same way as in the other
                ' GetTypedTableSchema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Same in-step byte comparison as above, stopping at the first
                                ' unequal byte or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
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
                ' Adds the DataSet schema only when no existing copy in xs compared as equal.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
            
            ''' <summary>
            ''' Column fields for the key, description and table-name columns, bound by InitClass or
            ''' InitVars in the same way as in the table above.
            ''' </summary>
            Private columnqRptType As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            Private columnTableName As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the table name to the paaDORDAVIORptTypeSelectByAssociateByRptType name before
            ''' building columns inside BeginInit/EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "paaDORDAVIORptTypeSelectByAssociateByRptType"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from table, which must belong to a DataSet because
            ''' its DataSet properties are read; no columns are created here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Only settings that differ from the source table's DataSet are copied, so
                ' inherited values stay inherited.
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
            
            ''' <summary>
            ''' Restores columns and rows through the base constructor, then rebinds the column
            ''' fields by name through InitVars.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the field cached by InitClass or InitVars; it is Nothing if neither has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRptType
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the cached Description column field, which is set in the same way as the
            ''' other column fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
