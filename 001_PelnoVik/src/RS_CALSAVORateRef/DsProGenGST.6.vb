' Defines two strongly typed DataTable classes nested in the DsProGenGST DataSet. One holds
' fifteen positional columns, Col1 to Col15: fourteen length-limited strings and one integer. The
' other exposes its columns through typed properties. Rows are created through NewRow, which calls
' NewRowFromBuilder to produce the typed row class. InitClass builds the column objects and
' fields; InitVars rebinds those fields by name after cloning or deserialization. Base DataTable
' row notifications are forwarded as typed events only when a handler is attached, and
' GetTypedTableSchema describes the table for XML serialization while registering the DataSet
' schema at most once per identical copy.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits DataSet
        
        Partial Public Class sp_GenerateGAFTxtDataTable
            Inherits TypedTableBase(Of sp_GenerateGAFTxtRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base class has processed the deletion. Handlers
            ''' receive the row cast to sp_GenerateGAFTxtRow and the DataRowAction reported by the
            ''' base event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenerateGAFTxtRowDeleted As sp_GenerateGAFTxtRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row that was obtained from Newsp_GenerateGAFTxtRow on this same table.
            ''' Adding fires the Changing and Changed notifications, so the typed events below run
            ''' during this call. A row that already belongs to a table is rejected by Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GenerateGAFTxtRow(ByVal row As sp_GenerateGAFTxtRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and attaches a row in one call, filling the columns by position. Every column
            ''' is marked ReadOnly in InitClass, so this overload, or filling a detached row before
            ''' adding it, is the normal way to set values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GenerateGAFTxtRow(ByVal Col1 As String, ByVal Col2 As String, ByVal Col3 As String, ByVal Col4 As String, ByVal Col5 As String, ByVal Col6 As String, ByVal Col7 As String, ByVal Col8 As String, ByVal Col9 As String, ByVal Col10 As String, ByVal Col11 As String, ByVal Col12 As String, ByVal Col13 As String, ByVal Col14 As String, ByVal Col15 As Integer) As sp_GenerateGAFTxtRow
                ' NewRow routes through NewRowFromBuilder, which always creates
                ' sp_GenerateGAFTxtRow, so this cast cannot fail for rows made by this table.
                Dim rowsp_GenerateGAFTxtRow As sp_GenerateGAFTxtRow = CType(Me.NewRow,sp_GenerateGAFTxtRow)
                ' Array order must match the column order created in InitClass. Col1 goes to
                ' ordinal 0, and so on up to Col15, the boxed Integer at ordinal 14. A string
                ' longer than its column's MaxLength, for example two characters for Col1, makes
                ' the ItemArray assignment throw.
                Dim columnValuesArray() As Object = New Object() {Col1, Col2, Col3, Col4, Col5, Col6, Col7, Col8, Col9, Col10, Col11, Col12, Col13, Col14, Col15}
                ' Values are written while the row is still detached. Once Rows.Add has attached
                ' it, the ReadOnly flags set in InitClass make later edits to these columns throw.
                rowsp_GenerateGAFTxtRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GenerateGAFTxtRow)
                ' Returns the attached row so callers can read it back without searching the
                ' table.
                Return rowsp_GenerateGAFTxtRow
            End Function
            
            ''' <summary>
            ''' Relies on the base Clone to copy the schema into a fresh instance obtained through
            ''' CreateInstance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_GenerateGAFTxtDataTable = CType(MyBase.Clone,sp_GenerateGAFTxtDataTable)
                ' The copy's column fields must point at the copy's own Columns collection.
                ' InitVars looks them up by name so the typed accessors read from the clone and
                ' not from this table.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Called by the base class whenever it needs a new table of the same kind, for
                ' example during Clone. Returning the typed class keeps copies strongly typed.
                Return New sp_GenerateGAFTxtDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each column field by name. The string indexer of DataColumnCollection
            ''' returns Nothing for an unknown name, so a renamed or missing column leaves its field
            ''' Nothing rather than throwing here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnCol1 = MyBase.Columns("Col1")
                Me.columnCol2 = MyBase.Columns("Col2")
                Me.columnCol3 = MyBase.Columns("Col3")
                Me.columnCol4 = MyBase.Columns("Col4")
                Me.columnCol5 = MyBase.Columns("Col5")
                Me.columnCol6 = MyBase.Columns("Col6")
                Me.columnCol7 = MyBase.Columns("Col7")
                Me.columnCol8 = MyBase.Columns("Col8")
                Me.columnCol9 = MyBase.Columns("Col9")
                Me.columnCol10 = MyBase.Columns("Col10")
                Me.columnCol11 = MyBase.Columns("Col11")
                Me.columnCol12 = MyBase.Columns("Col12")
                Me.columnCol13 = MyBase.Columns("Col13")
                Me.columnCol14 = MyBase.Columns("Col14")
                Me.columnCol15 = MyBase.Columns("Col15")
            End Sub
            
            ''' <summary>
            ''' Creates the schema once for a new table. Columns are added in the order that defines
            ''' their ordinals, and that order is what the ItemArray overload of
            ''' Addsp_GenerateGAFTxtRow depends on. After the columns exist, every one is made
            ''' ReadOnly and each string column gets a length cap.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The null expression makes this a plain stored column, not a computed one.
                ' MappingType.Element writes it as a child element when the table is serialized to
                ' XML.
                Me.columnCol1 = New DataColumn("Col1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol1)
                Me.columnCol2 = New DataColumn("Col2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol2)
                Me.columnCol3 = New DataColumn("Col3", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol3)
                Me.columnCol4 = New DataColumn("Col4", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol4)
                Me.columnCol5 = New DataColumn("Col5", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol5)
                Me.columnCol6 = New DataColumn("Col6", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol6)
                Me.columnCol7 = New DataColumn("Col7", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol7)
                Me.columnCol8 = New DataColumn("Col8", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol8)
                Me.columnCol9 = New DataColumn("Col9", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol9)
                Me.columnCol10 = New DataColumn("Col10", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol10)
                Me.columnCol11 = New DataColumn("Col11", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol11)
                Me.columnCol12 = New DataColumn("Col12", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol12)
                Me.columnCol13 = New DataColumn("Col13", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol13)
                Me.columnCol14 = New DataColumn("Col14", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol14)
                ' Col15 is the only non-string column, which is why the Add overload takes an
                ' Integer for it.
                Me.columnCol15 = New DataColumn("Col15", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCol15)
                ' Limits are applied after all columns are added. ReadOnly blocks edits to
                ' attached rows, and MaxLength rejects longer strings on assignment.
                Me.columnCol1.ReadOnly = true
                ' Col1 accepts at most one character, so any value of length two or more fails
                ' when it is assigned.
                Me.columnCol1.MaxLength = 1
                Me.columnCol2.ReadOnly = true
                Me.columnCol2.MaxLength = 150
                Me.columnCol3.ReadOnly = true
                Me.columnCol3.MaxLength = 10
                Me.columnCol4.ReadOnly = true
                ' Col4 through Col7 allow up to 4000 characters each, far wider than the other
                ' string columns.
                Me.columnCol4.MaxLength = 4000
                Me.columnCol5.ReadOnly = true
                Me.columnCol5.MaxLength = 4000
                Me.columnCol6.ReadOnly = true
                Me.columnCol6.MaxLength = 4000
                Me.columnCol7.ReadOnly = true
                Me.columnCol7.MaxLength = 4000
                Me.columnCol8.ReadOnly = true
                Me.columnCol8.MaxLength = 57
                Me.columnCol9.ReadOnly = true
                Me.columnCol9.MaxLength = 50
                Me.columnCol10.ReadOnly = true
                Me.columnCol10.MaxLength = 50
                Me.columnCol11.ReadOnly = true
                Me.columnCol11.MaxLength = 50
                Me.columnCol12.ReadOnly = true
                ' Col12 is capped at three characters.
                Me.columnCol12.MaxLength = 3
                Me.columnCol13.ReadOnly = true
                Me.columnCol13.MaxLength = 50
                Me.columnCol14.ReadOnly = true
                Me.columnCol14.MaxLength = 50
                ' Col15 only receives ReadOnly, because MaxLength applies to string columns and
                ' Col15 holds an Integer.
                Me.columnCol15.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with the table's schema. It stays outside Rows until it is
            ''' passed to Addsp_GenerateGAFTxtRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GenerateGAFTxtRow() As sp_GenerateGAFTxtRow
                Return CType(Me.NewRow,sp_GenerateGAFTxtRow)
            End Function
            
            ''' <summary>
            ''' The single point where the base class turns a DataRowBuilder into the typed row.
            ''' Both NewRow paths above depend on it to make their casts valid.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GenerateGAFTxtRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type this table holds, so rows it creates or exposes
            ''' are of sp_GenerateGAFTxtRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_GenerateGAFTxtRow)
            End Function
            
            ''' <summary>
            ''' Runs the base handler first, so the generic RowChanged event fires before the typed
            ''' one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Testing the event's backing field skips building the event-args object when no
                ' handler is attached.
                If (Not (Me.sp_GenerateGAFTxtRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GenerateGAFTxtRowChanged(Me, New sp_GenerateGAFTxtRowChangeEvent(CType(e.Row,sp_GenerateGAFTxtRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same pattern for the pre-change notification. It runs before a change is
                ' committed, and the base call has already raised the generic RowChanging event.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GenerateGAFTxtRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GenerateGAFTxtRowChanging(Me, New sp_GenerateGAFTxtRowChangeEvent(CType(e.Row,sp_GenerateGAFTxtRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Forwards the completed deletion. By this point the row's RowState reflects the
                ' delete.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GenerateGAFTxtRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GenerateGAFTxtRowDeleted(Me, New sp_GenerateGAFTxtRowChangeEvent(CType(e.Row,sp_GenerateGAFTxtRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Forwards the pending deletion so handlers can inspect the row before it is
                ' marked deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GenerateGAFTxtRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GenerateGAFTxtRowDeleting(Me, New sp_GenerateGAFTxtRowChangeEvent(CType(e.Row,sp_GenerateGAFTxtRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row at once instead of marking it Deleted, so no deleted
            ''' version remains for later change tracking.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GenerateGAFTxtRow(ByVal row As sp_GenerateGAFTxtRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes this table for XML serialization as a complex type. The type is a sequence
            ''' of wildcard elements plus two fixed attributes, and the shared DataSet schema is
            ''' added to xs unless an identical copy is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProGenGST instance is created only to read its Namespace and
                ' serializable schema.
                Dim ds As DsProGenGST = New DsProGenGST()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts any number of elements from the XML Schema namespace,
                ' from zero upward, which leaves room for an inline schema.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element from the DataSet diffgram
                ' namespace, which carries the row data. Lax processing validates it only where a
                ' matching schema is known.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                ' Fixed attribute values let a reader recognise which DataSet namespace and which
                ' table class the element belongs to.
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GenerateGAFTxtDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas for this target namespace, each one is compared
                ' byte for byte with the DataSet schema before adding another.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1. Each candidate is
                        ' re-serialized into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 clears the previous candidate's bytes so that lengths
                            ' and contents compare fairly.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter, and only same-length schemas
                            ' are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams in step while bytes match. With 500 bytes
                                ' and a difference at byte 120, it stops with s1.Position at 120,
                                ' not 500, so that candidate is skipped.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The type is
                                ' returned without adding a duplicate schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit path, including the early return above, so both
                        ' memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no existing schema matched exactly. In
                ' the latter case a second schema with the same target namespace is added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GenerateGSTGAFDataTable
            Inherits TypedTableBase(Of sp_GenerateGSTGAFRow)
            
            ''' <summary>
            ''' The TableName is set before InitClass. BeginInit and EndInit bracket the column
            ''' setup so the table finishes initialising only once the schema is complete.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GenerateGSTGAF"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without copying its columns or
            ''' rows. The source table must belong to a DataSet, because its settings are compared
            ''' against table.DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity is copied only when it differs from the DataSet's setting.
                ' Otherwise it is left untouched and follows the owning DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their ToString names. A table whose culture name
                ' matches the DataSet's therefore keeps the inherited locale.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because they are not
                ' inherited from the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores columns and rows from the serialized data, and
                ' InitVars then binds the column fields to those restored columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties return fields bound by InitClass or InitVars. A column absent
            ''' at binding time leaves its property returning Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qGAFTrnIDColumn() As DataColumn
                Get
                    Return Me.columnqGAFTrnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qScrTrnIDColumn() As DataColumn
                Get
                    Return Me.columnqScrTrnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qScrPolicyNoColumn() As DataColumn
                Get
                    Return Me.columnqScrPolicyNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ScrUnderlyingValueColumn() As DataColumn
                Get
                    Return Me.columnScrUnderlyingValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxInvoiceColumn() As DataColumn
                Get
                    Return Me.columnTaxInvoice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRecTypeColumn() As DataColumn
                Get
                    Return Me.columnqRecType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qClientCodeColumn() As DataColumn
                Get
                    Return Me.columnqClientCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ItemTypeColumn() As DataColumn
                Get
                    Return Me.columnItemType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTaxCodeColumn() As DataColumn
                Get
                    Return Me.columnqTaxCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrnDateColumn() As DataColumn
                Get
                    Return Me.columnTrnDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrencyColumn() As DataColumn
                Get
                    Return Me.columnCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchangeRateSFColumn() As DataColumn
                Get
                    Return Me.columnExchangeRateSF
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueOfGoodColumn() As DataColumn
                Get
                    Return Me.columnValueOfGood
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTRateColumn() As DataColumn
                Get
                    Return Me.columnGSTRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTValueColumn() As DataColumn
                Get
                    Return Me.columnGSTValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubmitPeriodColumn() As DataColumn
                Get
                    Return Me.columnSubmitPeriod
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designer property browsing. It reports the live Rows count, which
            ''' includes rows marked Deleted but not yet removed.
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
            ''' Typed indexer over Rows by position. An index outside 0 to Count minus 1 throws from
            ''' the underlying row collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenerateGSTGAFRow
                Get
                    Return CType(Me.Rows(index),sp_GenerateGSTGAFRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base RowChanging and RowChanged events. Their handlers
            ''' receive the row as sp_GenerateGSTGAFRow instead of a plain DataRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenerateGSTGAFRowChanging As sp_GenerateGSTGAFRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenerateGSTGAFRowChanged As sp_GenerateGSTGAFRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
