' Typed DataTable classes nested in the dsCALSAVOGeneral DataSet, including
' aaDORDAVIORptTypeCALSAVODataTable, which holds three required string columns keyed by qRptType.
' Each table builds its columns and constraints once, in InitClass, when it is constructed. After
' cloning or deserialization it re-binds its column fields by name in InitVars, so the typed
' column properties point at the DataColumn objects the table really holds. Row change and delete
' notifications pass from DataTable's protected On* overrides into typed events that carry the
' typed row. GetTypedTableSchema gives XML serialization a schema type that refers to the whole
' DataSet schema, and it adds that schema to the caller's set only when no byte-identical copy is
' already there.
Option Strict Off
Option Explicit On

Imports System


Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _ReportWizardTreeDataTable
            Inherits Global.System.Data.TypedTableBase(Of _ReportWizardTreeRow)
            
            ''' <summary>
            ''' The base DataTable handlers run first, so plain RowDeleted subscribers are told
            ''' before typed ones. The backing event field is tested for Nothing so that no typed
            ''' event object is built when nobody listens.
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
            ''' Runs before the row is marked deleted, so handlers still see its current values. An
            ''' exception thrown by a handler propagates out of the Delete or Remove call that
            ''' started it.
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
            ''' Rows.Remove takes the row out of the collection at once, instead of only marking it
            ''' Deleted as DataRow.Delete does. A removed row is therefore not left pending as a
            ''' delete in the table's changes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_ReportWizardTreeRow(ByVal row As _ReportWizardTreeRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' XML serialization calls this to get the table's schema type. The type is a sequence
            ''' of any number of XML Schema elements (the inline schema) followed by exactly one
            ''' diffgram element, plus two fixed attributes naming the DataSet namespace and this
            ''' table's type name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A whole DataSet instance is built here only to read its Namespace and its
                ' serializable schema, so every call pays the cost of constructing all of its
                ' tables.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' In the XmlSchema object model, a MaxOccurs of Decimal.MaxValue means unbounded,
                ' so zero or more schema elements may come first.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs stays at its default of 1, so a conforming document has exactly one
                ' diffgram element after the schema elements.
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
                ' This is the schema of the entire DataSet, not of this table alone. The type
                ' built above points readers to that schema through the namespace attribute.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A byte comparison is needed only when the set already holds schemas for the same
                ' target namespace. Otherwise the schema is added straight away below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate is written
                        ' into s2, which SetLength(0) empties first so that no bytes from the
                        ' previous candidate remain.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first is a cheap filter: schemas of different
                            ' lengths cannot be byte-identical, so the byte loop runs only on
                            ' equal-length candidates.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each test reads one byte from both streams and stops at the
                                ' first difference. For example, with two 3-byte streams that
                                ' match, the loop ends with s1.Position = 3 = Length. If the
                                ' second bytes differ, it stops with Position = 2, and the
                                ' candidate is rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' An identical schema is already in the set, so the method returns
                                ' without adding a second copy of the same namespace's
                                ' declarations.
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
                ' Reached when the namespace was absent or when no candidate matched byte for
                ' byte. Either way the caller receives the same complex type.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class aaDORDAVIORptTypeCALSAVODataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIORptTypeCALSAVORow)
            
            ''' <summary>
            ''' Each column field is assigned by InitClass on normal construction and by InitVars
            ''' after Clone or deserialization. Until one of them runs, the field is Nothing, and
            ''' the matching typed property returns Nothing.
            ''' </summary>
            Private columnqRptType As Global.System.Data.DataColumn
            
            Private columnvaDesc As Global.System.Data.DataColumn
            
            Private columnvaAssociate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' BeginInit and EndInit bracket the column and constraint setup in InitClass, so the
            ''' table treats those steps as initialization, not as ordinary edits.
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
            
            ''' <summary>
            ''' Only CaseSensitive, Locale and Namespace values that differ from the source table's
            ''' DataSet are copied, so matching values are left to come from whatever DataSet owns
            ''' this table. Prefix and MinimumCapacity are always copied. table.DataSet is
            ''' dereferenced directly, so the source table must belong to a DataSet. No columns are
            ''' created here, and the column fields stay Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so two CultureInfo objects for the
                ' same culture count as equal.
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
            ''' The base constructor restores columns and rows from the serialized data. InitVars
            ''' then re-binds the typed column fields to those restored columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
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
            ''' Browsable(false) hides this property from designer property grids. Its value is the
            ''' same as Rows.Count.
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
            ''' Valid indexes run from 0 to Count - 1. Any other index makes the Rows indexer throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIORptTypeCALSAVORow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIORptTypeCALSAVORow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four typed events are raised only from the On* overrides below. Each one carries
            ''' the affected row already cast to aaDORDAVIORptTypeCALSAVORow, together with the
            ''' DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptTypeCALSAVORowChanging As aaDORDAVIORptTypeCALSAVORowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptTypeCALSAVORowChanged As aaDORDAVIORptTypeCALSAVORowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptTypeCALSAVORowDeleting As aaDORDAVIORptTypeCALSAVORowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptTypeCALSAVORowDeleted As aaDORDAVIORptTypeCALSAVORowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIORptTypeCALSAVORow(ByVal row As aaDORDAVIORptTypeCALSAVORow)
                ' The row must come from NewaaDORDAVIORptTypeCALSAVORow on this table. It is checked
                ' against the same constraints as the value overload.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIORptTypeCALSAVORow(ByVal qRptType As String, ByVal vaDesc As String, ByVal vaAssociate As String) As aaDORDAVIORptTypeCALSAVORow
                Dim rowaaDORDAVIORptTypeCALSAVORow As aaDORDAVIORptTypeCALSAVORow = CType(Me.NewRow,aaDORDAVIORptTypeCALSAVORow)
                Dim columnValuesArray() As Object = New Object() {qRptType, vaDesc, vaAssociate}
                rowaaDORDAVIORptTypeCALSAVORow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIORptTypeCALSAVORow)
                Return rowaaDORDAVIORptTypeCALSAVORow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRptType(ByVal qRptType As String) As aaDORDAVIORptTypeCALSAVORow
                Return CType(Me.Rows.Find(New Object() {qRptType}),aaDORDAVIORptTypeCALSAVORow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As aaDORDAVIORptTypeCALSAVODataTable = CType(MyBase.Clone,aaDORDAVIORptTypeCALSAVODataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaDORDAVIORptTypeCALSAVODataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqRptType = MyBase.Columns("qRptType")
                Me.columnvaDesc = MyBase.Columns("vaDesc")
                Me.columnvaAssociate = MyBase.Columns("vaAssociate")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqRptType = New Global.System.Data.DataColumn("qRptType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptType)
                Me.columnvaDesc = New Global.System.Data.DataColumn("vaDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaDesc)
                Me.columnvaAssociate = New Global.System.Data.DataColumn("vaAssociate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaAssociate)
                ' The last argument, True, makes this unique constraint the table's primary key,
                ' and that is what lets Rows.Find in FindByqRptType work.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqRptType}, true))
                Me.columnqRptType.AllowDBNull = false
                Me.columnqRptType.Unique = true
                ' Setting a qRptType longer than 50 characters throws when the value is assigned,
                ' before the row is added. vaDesc has the same rule at 200 characters.
                Me.columnqRptType.MaxLength = 50
                Me.columnvaDesc.AllowDBNull = false
                Me.columnvaDesc.MaxLength = 200
                Me.columnvaAssociate.AllowDBNull = false
                ' Int32.MaxValue puts no practical length limit on vaAssociate, but the column
                ' still refuses DBNull.
                Me.columnvaAssociate.MaxLength = 2147483647
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIORptTypeCALSAVORow() As aaDORDAVIORptTypeCALSAVORow
                Return CType(Me.NewRow,aaDORDAVIORptTypeCALSAVORow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow creates rows through this override, which is why the casts to
                ' aaDORDAVIORptTypeCALSAVORow elsewhere always succeed.
                Return New aaDORDAVIORptTypeCALSAVORow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIORptTypeCALSAVORow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIORptTypeCALSAVORowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptTypeCALSAVORowChanged(Me, New aaDORDAVIORptTypeCALSAVORowChangeEvent(CType(e.Row,aaDORDAVIORptTypeCALSAVORow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIORptTypeCALSAVORowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptTypeCALSAVORowChanging(Me, New aaDORDAVIORptTypeCALSAVORowChangeEvent(CType(e.Row,aaDORDAVIORptTypeCALSAVORow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIORptTypeCALSAVORowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptTypeCALSAVORowDeleted(Me, New aaDORDAVIORptTypeCALSAVORowChangeEvent(CType(e.Row,aaDORDAVIORptTypeCALSAVORow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIORptTypeCALSAVORowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptTypeCALSAVORowDeleting(Me, New aaDORDAVIORptTypeCALSAVORowChangeEvent(CType(e.Row,aaDORDAVIORptTypeCALSAVORow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIORptTypeCALSAVORow(ByVal row As aaDORDAVIORptTypeCALSAVORow)
                Me.Rows.Remove(row)
            End Sub
            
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
                ' This fixed value must name this class, so that the serialized type can be
                ' matched back to aaDORDAVIORptTypeCALSAVODataTable.
                attribute2.FixedValue = "aaDORDAVIORptTypeCALSAVODataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This schema is compared with any already in xs byte for byte. An identical copy
                ' is not added again.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class paaDORDAVIORptTypeSelectByAssociateByRptTypeDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIORptTypeSelectByAssociateByRptTypeRow)
            
            ''' <summary>
            ''' The table name set here is the key under which the DataSet finds this table, and the
            ''' element name its rows take in XML. The table is built inside the BeginInit and
            ''' EndInit bracket in the same way as the other tables.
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
            
        End Class
        
    End Class
    
End Namespace
