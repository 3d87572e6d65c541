' Defines two typed DataSet tables: fee accrual types, keyed by qFeeType, and reporting group 3
' rows keyed by qRptGrp3ID. Each table keeps its DataColumn objects in private fields. InitClass
' fills those fields when it first builds the schema, and InitVars fills them again by name after
' Clone or deserialization. Rows are created through NewRow, which goes through NewRowFromBuilder,
' so every row and event argument can be cast to the typed row class. The four row-event overrides
' re-raise each base notification as a typed event. GetTypedTableSchema builds the XML schema type
' for the fee table and adds the DataSet schema to the caller's set only when no identical copy is
' already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_CALSAVOBond
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexFeeAccrualTypeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexFeeAccrualTypeCalsavoRow)
            
            ''' <summary>
            ''' Returns the column cached in a private field by InitClass or InitVars, so no lookup
            ''' by name happens on each access; before either has run the field is Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditGLCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCreditGLCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditAssetAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCreditAssetAccType
                End Get
            End Property
            
            ''' <summary>
            ''' FeeFlag is the only Short column in the fee table; all other fields are strings or
            ''' dates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FeeFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFeeFlag
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInDate is typed as Date and is required, like KeyInBy below, so every row carries
            ''' an entry date and user.
            ''' </summary>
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
                    ' Counts every entry in Rows, including rows marked Deleted that have not yet
                    ' been accepted, so it can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexFeeAccrualTypeCalsavoRow
                Get
                    ' An index outside 0 to Count-1 raises the Rows collection's index exception;
                    ' the cast succeeds because NewRowFromBuilder only produces this row type.
                    Return CType(Me.Rows(index),LorvoVexFeeAccrualTypeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only by the OnRow overrides below, and only when at
            ''' least one handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualTypeCalsavoRowChanging As LorvoVexFeeAccrualTypeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualTypeCalsavoRowChanged As LorvoVexFeeAccrualTypeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualTypeCalsavoRowDeleting As LorvoVexFeeAccrualTypeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexFeeAccrualTypeCalsavoRowDeleted As LorvoVexFeeAccrualTypeCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexFeeAccrualTypeCalsavoRow(ByVal row As LorvoVexFeeAccrualTypeCalsavoRow)
                ' The row must come from this table's NewRow or
                ' NewLorvoVexFeeAccrualTypeCalsavoRow; a row from another table, or one already
                ' added, is rejected by Rows.Add.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexFeeAccrualTypeCalsavoRow( _
                        ByVal qFeeType As String,  _
                        ByVal Description As String,  _
                        ByVal JournalDesc As String,  _
                        ByVal DebitGLCode As String,  _
                        ByVal DebitAssetAccType As String,  _
                        ByVal CreditGLCode As String,  _
                        ByVal CreditAssetAccType As String,  _
                        ByVal FeeFlag As Short,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As LorvoVexFeeAccrualTypeCalsavoRow
                ' The row comes from NewRow, so it has this table's columns and constraints before
                ' any value is assigned.
                Dim rowLorvoVexFeeAccrualTypeCalsavoRow As LorvoVexFeeAccrualTypeCalsavoRow = CType(Me.NewRow,LorvoVexFeeAccrualTypeCalsavoRow)
                ' The array order must match the column order in InitClass: qFeeType is index 0
                ' and FeeFlag index 7, the eighth column, so reordering either side puts values in
                ' the wrong columns or fails type conversion.
                Dim columnValuesArray() As Object = New Object() {qFeeType, Description, JournalDesc, DebitGLCode, DebitAssetAccType, CreditGLCode, CreditAssetAccType, FeeFlag, KeyInDate, KeyInBy}
                ' Assigning ItemArray sets all ten fields in one step; a value of the wrong type
                ' for its column is rejected here, before the row joins the table.
                rowLorvoVexFeeAccrualTypeCalsavoRow.ItemArray = columnValuesArray
                ' Adding applies the table rules from InitClass: a qFeeType already present breaks
                ' the unique key, and a DebitGLCode of seven characters exceeds the limit of 6, so
                ' neither row is added.
                Me.Rows.Add(rowLorvoVexFeeAccrualTypeCalsavoRow)
                Return rowLorvoVexFeeAccrualTypeCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFeeType(ByVal qFeeType As String) As LorvoVexFeeAccrualTypeCalsavoRow
                ' Rows.Find searches the primary key, which the constraint in InitClass sets to
                ' qFeeType alone; it returns Nothing when no row matches, and string matching
                ' follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qFeeType}),LorvoVexFeeAccrualTypeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a new instance from CreateInstance, but
                ' the column fields of that copy are still empty.
                Dim cln As LorvoVexFeeAccrualTypeCalsavoDataTable = CType(MyBase.Clone,LorvoVexFeeAccrualTypeCalsavoDataTable)
                ' InitVars points the clone's column fields at its own columns, so its Column
                ' properties do not return Nothing or the original table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this when it needs a new table of the same type, so clones
                ' and copies stay LorvoVexFeeAccrualTypeCalsavoDataTable.
                Return New LorvoVexFeeAccrualTypeCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by name, so these strings must match the names given in
                ' InitClass; if one differs, that field is Nothing after cloning or
                ' deserialization.
                Me.columnqFeeType = MyBase.Columns("qFeeType")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnJournalDesc = MyBase.Columns("JournalDesc")
                Me.columnDebitGLCode = MyBase.Columns("DebitGLCode")
                Me.columnDebitAssetAccType = MyBase.Columns("DebitAssetAccType")
                Me.columnCreditGLCode = MyBase.Columns("CreditGLCode")
                Me.columnCreditAssetAccType = MyBase.Columns("CreditAssetAccType")
                Me.columnFeeFlag = MyBase.Columns("FeeFlag")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls fixes each column's position, and that
                ' position is the ItemArray order AddLorvoVexFeeAccrualTypeCalsavoRow relies on.
                Me.columnqFeeType = New Global.System.Data.DataColumn("qFeeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFeeType)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnJournalDesc = New Global.System.Data.DataColumn("JournalDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJournalDesc)
                Me.columnDebitGLCode = New Global.System.Data.DataColumn("DebitGLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitGLCode)
                Me.columnDebitAssetAccType = New Global.System.Data.DataColumn("DebitAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAssetAccType)
                Me.columnCreditGLCode = New Global.System.Data.DataColumn("CreditGLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditGLCode)
                Me.columnCreditAssetAccType = New Global.System.Data.DataColumn("CreditAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAssetAccType)
                Me.columnFeeFlag = New Global.System.Data.DataColumn("FeeFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFeeFlag)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this unique constraint the table's primary key, and
                ' FindByqFeeType depends on that key.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFeeType}, true))
                ' A primary key column cannot hold DBNull, so every row needs a qFeeType.
                Me.columnqFeeType.AllowDBNull = false
                Me.columnqFeeType.Unique = true
                ' Length limits are checked against string values as they are set, for example 20
                ' characters for qFeeType and 6 for each GL code.
                Me.columnqFeeType.MaxLength = 20
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnJournalDesc.AllowDBNull = false
                ' This limit is the largest Integer value, so in practice JournalDesc has no
                ' length check.
                Me.columnJournalDesc.MaxLength = 2147483647
                Me.columnDebitGLCode.AllowDBNull = false
                Me.columnDebitGLCode.MaxLength = 6
                Me.columnDebitAssetAccType.AllowDBNull = false
                Me.columnDebitAssetAccType.MaxLength = 3
                Me.columnCreditGLCode.AllowDBNull = false
                Me.columnCreditGLCode.MaxLength = 6
                Me.columnCreditAssetAccType.AllowDBNull = false
                Me.columnCreditAssetAccType.MaxLength = 3
                ' FeeFlag, KeyInDate and KeyInBy must all be supplied, since none of the columns
                ' here declares a default value.
                Me.columnFeeFlag.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexFeeAccrualTypeCalsavoRow() As LorvoVexFeeAccrualTypeCalsavoRow
                ' The new row is not part of the table until it is passed to
                ' AddLorvoVexFeeAccrualTypeCalsavoRow.
                Return CType(Me.NewRow,LorvoVexFeeAccrualTypeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Makes NewRow build the typed row. The CType casts in
                ' NewLorvoVexFeeAccrualTypeCalsavoRow and AddLorvoVexFeeAccrualTypeCalsavoRow rely on this.
                Return New LorvoVexFeeAccrualTypeCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Returns the typed row class so the base table knows which row type it holds.
                Return GetType(LorvoVexFeeAccrualTypeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base notification runs first, so handlers on the plain DataTable events see
                ' the change before the typed handlers do.
                MyBase.OnRowChanged(e)
                ' The hidden delegate field that Visual Basic creates for the event is Nothing
                ' when no handler is attached, so no typed event argument is built in that case.
                If (Not (Me.LorvoVexFeeAccrualTypeCalsavoRowChangedEvent) Is Nothing) Then
                    ' e.Action tells handlers whether the row was added, changed, committed or
                    ' rolled back; the row itself is passed through already cast.
                    RaiseEvent LorvoVexFeeAccrualTypeCalsavoRowChanged(Me, New LorvoVexFeeAccrualTypeCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' This runs before the change is applied, so an exception thrown by a typed
                ' handler propagates out of the assignment or Add that caused it.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexFeeAccrualTypeCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualTypeCalsavoRowChanging(Me, New LorvoVexFeeAccrualTypeCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state, so handlers can read its original
                ' values but not its current ones.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexFeeAccrualTypeCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualTypeCalsavoRowDeleted(Me, New LorvoVexFeeAccrualTypeCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the delete takes effect, while the row's current values can still
                ' be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexFeeAccrualTypeCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexFeeAccrualTypeCalsavoRowDeleting(Me, New LorvoVexFeeAccrualTypeCalsavoRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexFeeAccrualTypeCalsavoRow(ByVal row As LorvoVexFeeAccrualTypeCalsavoRow)
                ' Rows.Remove detaches the row at once instead of marking it Deleted, so a later
                ' update pass has no deleted row to send for it.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned type has a lax sequence of elements from the XML Schema namespace
                ' and one required diffgram element, plus fixed attributes naming the DataSet
                ' namespace and this table type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs set to the decimal maximum lets inline schema
                ' elements appear any number of times or not at all.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' One diffgram element is required, matching the diffgram form in which the
                ' table's rows are serialized.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed value means a document that states another namespace fails validation
                ' against this type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexFeeAccrualTypeCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The whole DataSet schema, not just this table's, is what may be added to the
                ' caller's set.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Byte comparison runs only when the set already holds schemas for the same target
                ' namespace; otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is written once to s1, then each existing schema
                        ' with that namespace is written in turn to s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Resetting s2 to length 0 clears the previous schema's bytes before
                            ' the next one is written.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are checked first, so schemas of different sizes are
                            ' skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the end of s1 or at the first differing byte;
                                ' for two identical 10-byte streams it ends with s1.Position at
                                ' 10.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means every byte matched, so the same
                                ' schema is already in the set and nothing is added.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on the early return as well as
                        ' when the loop ends without a match.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or every existing schema differed in
                ' length or content, so a different schema with the same namespace is added beside
                ' the existing ones.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOFinGrouping3CalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFinGrouping3CalsavoRow)
            
            ''' <summary>
            ''' Like the fee table, this table keeps its DataColumn objects in fields so its Column
            ''' properties avoid lookups by name.
            ''' </summary>
            Private columnqRptGrp3ID As Global.System.Data.DataColumn
            
            Private columnRptGrp3Desc As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass runs, so the schema is built under the
                ' name the DataSet uses to find the table.
                Me.TableName = "aaDORDAVIOFinGrouping3Calsavo"
                ' BeginInit and EndInit bracket InitClass, so init-time processing of its setup is
                ' deferred until EndInit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' This constructor copies table-level settings only, not columns or rows, and it
                ' reads table.DataSet, so the source table must belong to a DataSet.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet; otherwise the new table keeps following the DataSet
                ' values.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names, so two cultures that are both en-US count
                ' as equal and no override is copied.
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
                ' The base constructor restores columns and rows from the serialized data;
                ' InitVars then rebinds the column fields by name, since InitClass is not run on
                ' this path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrp3IDColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached qRptGrp3ID column; it is Nothing until InitClass or
                    ' InitVars has run.
                    Return Me.columnqRptGrp3ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RptGrp3DescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRptGrp3Desc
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
                    ' As in the fee table, this count includes rows marked Deleted that have not
                    ' yet been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFinGrouping3CalsavoRow
                Get
                    ' The cast relies on this table producing only
                    ' aaDORDAVIOFinGrouping3CalsavoRow rows; an index outside the row range raises
                    ' the Rows collection's exception.
                    Return CType(Me.Rows(index),aaDORDAVIOFinGrouping3CalsavoRow)
                End Get
            End Property
            
        End Class
        
    End Class
End Namespace
