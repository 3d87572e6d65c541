' Defines two typed tables nested in a typed DataSet: a GL chart table keyed by a six-character
' qGLCode, and a table of bank account rows holding qBankAccNo, qCPCode and PaymentEntity. For the
' GL table, InitClass builds and constrains the columns, and InitVars caches them into fields by
' name. Clone relies on that caching, and NewRowFromBuilder makes NewRow produce the typed row
' class that the typed add and new methods cast to. Row change and delete notifications pass from
' DataTable's protected On* overrides into typed events that carry the row and its action.
' GetTypedTableSchema supplies an XML schema type for serialization and adds the dataset schema to
' the caller's schema set unless a byte-by-byte comparison finds a matching copy there already.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Namespace RS_CALSAVOEquity
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class BoAAAGLChartCalsavoDataTable
            Inherits TypedTableBase(Of BoAAAGLChartCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted, and only while at least one handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGLChartCalsavoRowDeleted As BoAAAGLChartCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built elsewhere, usually from NewBoAAAGLChartCalsavoRow; Rows.Add throws
            ''' if the row already belongs to a table, if a non-nullable column is still unset, or
            ''' if its qGLCode duplicates an existing row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoAAAGLChartCalsavoRow(ByVal row As BoAAAGLChartCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoAAAGLChartCalsavoRow( _
                        ByVal qGLCode As String,  _
                        ByVal MapGL As String,  _
                        ByVal Description As String,  _
                        ByVal ValuationGL As Boolean,  _
                        ByVal TBType As String,  _
                        ByVal qRptGrpID As String,  _
                        ByVal qRptGrp1ID As String,  _
                        ByVal qRptGrp2ID As String,  _
                        ByVal CashFlag As Short,  _
                        ByVal BlockFlag As Short,  _
                        ByVal ExpFlag As Short,  _
                        ByVal UPRelatedGL As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As BoAAAGLChartCalsavoRow
                ' NewRow returns a detached row whose columns have no values yet; it joins the
                ' table only at the Rows.Add below.
                Dim rowBoAAAGLChartCalsavoRow As BoAAAGLChartCalsavoRow = CType(Me.NewRow,BoAAAGLChartCalsavoRow)
                ' The order must match the column order created in InitClass, with qGLCode at
                ' index 0 and KeyInBy at index 13; if the columns are reordered without changing
                ' this array, values shift into the wrong columns or fail conversion, for example
                ' a Date landing in a Short column.
                Dim columnValuesArray() As Object = New Object() {qGLCode, MapGL, Description, ValuationGL, TBType, qRptGrpID, qRptGrp1ID, qRptGrp2ID, CashFlag, BlockFlag, ExpFlag, UPRelatedGL, KeyInDate, KeyInBy}
                ' Assigning ItemArray converts each value to its column's type and checks
                ' MaxLength, so a seven-character qGLCode is rejected here before the row is ever
                ' added.
                rowBoAAAGLChartCalsavoRow.ItemArray = columnValuesArray
                ' The unique primary key on qGLCode is checked here: a duplicate code throws
                ' ConstraintException and the row stays detached.
                Me.Rows.Add(rowBoAAAGLChartCalsavoRow)
                Return rowBoAAAGLChartCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqGLCode(ByVal qGLCode As String) As BoAAAGLChartCalsavoRow
                ' Rows.Find searches the primary key set up in InitClass and returns Nothing when
                ' no row has this code; matching follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qGLCode}),BoAAAGLChartCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but not the rows, creating the new table
                ' through CreateInstance; InitVars then looks up the column fields by name on the
                ' clone, so its typed accessors refer to the clone's own columns and not to this
                ' table's.
                Dim cln As BoAAAGLChartCalsavoDataTable = CType(MyBase.Clone,BoAAAGLChartCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets base methods such as Clone create this typed class instead of a plain
                ' DataTable.
                Return New BoAAAGLChartCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqGLCode = MyBase.Columns("qGLCode")
                Me.columnMapGL = MyBase.Columns("MapGL")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnValuationGL = MyBase.Columns("ValuationGL")
                Me.columnTBType = MyBase.Columns("TBType")
                Me.columnqRptGrpID = MyBase.Columns("qRptGrpID")
                Me.columnqRptGrp1ID = MyBase.Columns("qRptGrp1ID")
                Me.columnqRptGrp2ID = MyBase.Columns("qRptGrp2ID")
                Me.columnCashFlag = MyBase.Columns("CashFlag")
                Me.columnBlockFlag = MyBase.Columns("BlockFlag")
                Me.columnExpFlag = MyBase.Columns("ExpFlag")
                Me.columnUPRelatedGL = MyBase.Columns("UPRelatedGL")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Add calls below fixes each column's ItemArray index, which the
                ' array in AddBoAAAGLChartCalsavoRow depends on.
                Me.columnqGLCode = New DataColumn("qGLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqGLCode)
                Me.columnMapGL = New DataColumn("MapGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMapGL)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnValuationGL = New DataColumn("ValuationGL", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValuationGL)
                Me.columnTBType = New DataColumn("TBType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBType)
                Me.columnqRptGrpID = New DataColumn("qRptGrpID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrpID)
                Me.columnqRptGrp1ID = New DataColumn("qRptGrp1ID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrp1ID)
                Me.columnqRptGrp2ID = New DataColumn("qRptGrp2ID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrp2ID)
                Me.columnCashFlag = New DataColumn("CashFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashFlag)
                Me.columnBlockFlag = New DataColumn("BlockFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBlockFlag)
                Me.columnExpFlag = New DataColumn("ExpFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpFlag)
                Me.columnUPRelatedGL = New DataColumn("UPRelatedGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPRelatedGL)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True makes this unique constraint the primary key, which Rows.Find in
                ' FindByqGLCode requires; without a primary key Find throws
                ' MissingPrimaryKeyException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqGLCode}, true))
                Me.columnqGLCode.AllowDBNull = false
                Me.columnqGLCode.Unique = true
                Me.columnqGLCode.MaxLength = 6
                ' None of the 14 columns allows DBNull, so a row needs every value set before it
                ' can be added.
                Me.columnMapGL.AllowDBNull = false
                Me.columnMapGL.MaxLength = 16
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnValuationGL.AllowDBNull = false
                Me.columnTBType.AllowDBNull = false
                Me.columnTBType.MaxLength = 3
                Me.columnqRptGrpID.AllowDBNull = false
                Me.columnqRptGrpID.MaxLength = 10
                Me.columnqRptGrp1ID.AllowDBNull = false
                Me.columnqRptGrp1ID.MaxLength = 10
                Me.columnqRptGrp2ID.AllowDBNull = false
                Me.columnqRptGrp2ID.MaxLength = 10
                Me.columnCashFlag.AllowDBNull = false
                Me.columnBlockFlag.AllowDBNull = false
                Me.columnExpFlag.AllowDBNull = false
                Me.columnUPRelatedGL.AllowDBNull = false
                Me.columnUPRelatedGL.MaxLength = 6
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAGLChartCalsavoRow() As BoAAAGLChartCalsavoRow
                ' The row is detached and its values are unset; call AddBoAAAGLChartCalsavoRow
                ' with it after filling every column.
                Return CType(Me.NewRow,BoAAAGLChartCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This makes NewRow create the typed row class. The CType casts in
                ' AddBoAAAGLChartCalsavoRow and NewBoAAAGLChartCalsavoRow rely on that.
                Return New BoAAAGLChartCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class it holds, matching the class created in
                ' NewRowFromBuilder.
                Return GetType(BoAAAGLChartCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so DataTable's own RowChanged handlers see the change
                ' before the typed event does; e.Action tells add, change, commit and similar
                ' cases apart.
                MyBase.OnRowChanged(e)
                ' Tests VB's hidden backing delegate for the event, which is Nothing while no
                ' handler is attached, so no event args object is built in that case.
                If (Not (Me.BoAAAGLChartCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoAAAGLChartCalsavoRowChanged(Me, New BoAAAGLChartCalsavoRowChangeEvent(CType(e.Row,BoAAAGLChartCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is applied; an exception thrown by a handler propagates
                ' out of the operation that triggered it.
                MyBase.OnRowChanging(e)
                If (Not (Me.BoAAAGLChartCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoAAAGLChartCalsavoRowChanging(Me, New BoAAAGLChartCalsavoRowChangeEvent(CType(e.Row,BoAAAGLChartCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The row is now in the Deleted state, so handlers that read its current values
                ' get DeletedRowInaccessibleException and must read DataRowVersion.Original
                ' instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoAAAGLChartCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoAAAGLChartCalsavoRowDeleted(Me, New BoAAAGLChartCalsavoRowChangeEvent(CType(e.Row,BoAAAGLChartCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before the row's state changes, so its current values can still be read
                ' here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoAAAGLChartCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoAAAGLChartCalsavoRowDeleting(Me, New BoAAAGLChartCalsavoRowChangeEvent(CType(e.Row,BoAAAGLChartCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAGLChartCalsavoRow(ByVal row As BoAAAGLChartCalsavoRow)
                ' Rows.Remove deletes the row and accepts that change at once, leaving it detached
                ' with no pending delete for a data adapter to send; calling Delete on the row
                ' keeps the delete pending instead.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Called through the XmlSchemaProvider mechanism when the table is serialized on
                ' its own; it builds a complex type that refers to the whole dataset schema rather
                ' than describing the columns.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' This fresh dataset is used only to read its Namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' The first wildcard allows any number of elements, including none, from the W3C
                ' XML Schema namespace, which is where an inline schema would sit.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which holds the table's data and row states.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attribute values tell the reader which dataset namespace and which table
                ' class the content belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoAAAGLChartCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the caller's set already has schemas for this target namespace, each one is
                ' compared with dsSchema before anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds the serialized bytes of dsSchema and is written once; each
                        ' candidate schema is serialized into s2 and compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 clears the previous candidate's bytes before the next
                            ' one is written.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for candidates that
                            ' cannot match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per pass until s1 is used up or
                                ' two bytes differ; with two 100-byte schemas that first differ at
                                ' byte 40, the loop stops at Position 41, which is not 100, so
                                ' that candidate is skipped.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned and dsSchema is not added a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed in Finally, so the early Return inside the loop
                        ' still releases them.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from the set or no candidate matched; this
                ' adds the dataset schema that the returned type's attributes refer to.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityDataTable
            Inherits TypedTableBase(Of paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
            
            ''' <summary>
            ''' This field and the two below back the column properties and are assigned by
            ''' InitClass when the table is constructed and by InitVars after deserialization.
            ''' </summary>
            Private columnqBankAccNo As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnPaymentEntity As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "paaDORDAVIOBankAccountCalsavoSelectByPaymentEntity"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies only the table's name and settings from another table, not its columns or
                ' rows, and this table's InitClass is not called here; the table passed in must
                ' belong to a DataSet, because its settings are read through table.DataSet.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' dataset's own values; otherwise this table keeps its default values for them.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, so two cultures with the same name count
                ' as equal.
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
                ' The base constructor restores the columns from the serialized data; InitVars
                ' then binds the column fields to those restored columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentEntityColumn() As DataColumn
                Get
                    Return Me.columnPaymentEntity
                End Get
            End Property
            
            ''' <summary>
            ''' Same as Rows.Count; Browsable(false) hides it from designer property grids.
            ''' </summary>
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
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
                Get
                    ' The cast depends on every row in this table being of the typed row class; an
                    ' index outside 0 to Count - 1 throws from the Rows indexer.
                    Return CType(Me.Rows(index),paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
                End Get
            End Property
            
            ''' <summary>
            ''' This event and the two that follow give typed notifications for row changes and
            ''' deletions in this table, in the same way as the GL chart table's events.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChanging As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChanged As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeleting As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
