' Defines two strongly typed tables nested in the DsProGenBo dataset. Both create their own row
' class through NewRowFromBuilder, and they re-raise the base DataTable row events as typed
' events. The first table also builds the XML schema type used to serialize it and adds the
' dataset schema to a schema set once. The second table, spFOAAATrnProcess, keeps six DataColumn
' fields that must stay bound to its current columns. InitClass builds those columns inside
' BeginInit/EndInit, and InitVars re-binds the fields after cloning or deserialization. Rows are
' keyed by qTempTrnID.
Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
            
            ''' <summary>
            ''' Returns a detached row of this table's row class. NewRow goes through
            ''' NewRowFromBuilder, so the cast holds. The row joins Rows only when a caller adds it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow() As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
                Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this factory whenever it needs a row object, both for NewRow and
            ''' when loading data. Returning the typed row here is what lets the typed casts
            ''' elsewhere in the class succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row class this table holds. It must agree with the type
            ''' returned by NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first, so the untyped RowChanged event still fires. It then repeats
            ''' the notification as a typed event carrying the row cast to the typed class and the
            ''' same DataRowAction.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' In Visual Basic the hidden backing field named after the event is Nothing when
                ' no handler is attached. This test skips building the event argument object when
                ' nobody is listening.
                If (Not (Me.pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChanged(Me, New pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same forwarding pattern as above, but it runs before the change is applied. Handlers
            ''' therefore see the row while its proposed values are pending.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChanging(Me, New pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after the row has been marked Deleted. Handlers can no longer read its current
            ''' values, only its original version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowDeleted(Me, New pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the deletion takes effect, while the row's current values can still be
            ''' read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowDeleting(Me, New pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once, unlike DataRow.Delete. No
            ''' Deleted row is left behind to report to a data source later.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow(ByVal row As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type that stands for this table in XML serialization. Its content
            ''' is a sequence of any XSD elements followed by one diffgram element. Two fixed
            ''' attributes name the dataset namespace and the table type. It also makes sure the
            ''' dataset's schema is present in xs before returning.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A separate dataset instance is created only to read its Namespace and its
                ' serializable schema. No data from it is used.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' A minimum of 0 and a maximum of Decimal.MaxValue give an unbounded, optional
                ' repetition of XSD elements.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates an element only when a schema for it is available, and
                ' otherwise accepts it as is.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must appear. MaxOccurs keeps its default, so exactly one is
                ' expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed value means any instance must carry exactly the dataset's namespace in
                ' this attribute.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Because this class is nested in DsProGenBo, it can call the dataset's protected
                ' GetSchemaSerializable.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already has schemas for the same target namespace, each one is
                ' compared byte by byte with the dataset schema. This avoids adding the same
                ' schema twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1. Each candidate is then
                        ' rewritten into s2, which SetLength(0) empties before every write.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is checked first as a cheap filter. For example, a
                            ' 4000-byte candidate against a 4012-byte dataset schema is skipped
                            ' without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step while s1 has bytes left and the pair
                                ' read is equal. If the third byte differs, s1.Position stops at
                                ' 3, short of the length, and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the schema is treated as
                                ' already present. The type is returned without adding anything to
                                ' xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit from the Try,
                        ' including the early Return.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched. The dataset schema
                ' is added to xs before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spFOAAATrnProcessDataTable
            Inherits System.Data.TypedTableBase(Of spFOAAATrnProcessRow)
            
            ''' <summary>
            ''' The column fields cache the table's DataColumn objects. InitClass sets them when
            ''' columns are created, and InitVars re-binds them by name when the columns already
            ''' exist.
            ''' </summary>
            Private columnqTempTrnID As System.Data.DataColumn
            
            Private columnqUploadID As System.Data.DataColumn
            
            Private columnMsg As System.Data.DataColumn
            
            Private columnErrMsg As System.Data.DataColumn
            
            Private columnPassFlag As System.Data.DataColumn
            
            Private columnqMasterID As System.Data.DataColumn
            
            ''' <summary>
            ''' Names the table and builds its columns. BeginInit/EndInit wrap InitClass, so the
            ''' column and constraint settings are applied as one initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spFOAAATrnProcess"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without creating columns. The
            ''' source table must belong to a DataSet, because that dataset's settings are read
            ''' here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' parent dataset's values. Values equal to the dataset's are left to come from the
                ' dataset.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names. For example, "en-US" on both sides
                ' counts as equal, and nothing is copied.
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
            ''' The base constructor restores the columns from the serialized data, so only InitVars
            ''' is needed to point the fields at them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column accessor returns its cached field. The fields are Nothing until
            ''' InitClass or InitVars has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTempTrnIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqTempTrnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUploadIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqUploadID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MsgColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMsg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ErrMsgColumn() As System.Data.DataColumn
                Get
                    Return Me.columnErrMsg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PassFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPassFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' Equals Rows.Count. Rows marked Deleted but not yet accepted are still counted.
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
            ''' Zero-based index into Rows. An index outside the range makes the underlying
            ''' collection throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spFOAAATrnProcessRow
                Get
                    Return CType(Me.Rows(index),spFOAAATrnProcessRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events below are raised by the On... overrides further down, and only
            ''' when a handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessRowChanging As spFOAAATrnProcessRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessRowChanged As spFOAAATrnProcessRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessRowDeleting As spFOAAATrnProcessRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessRowDeleted As spFOAAATrnProcessRowChangeEventHandler
            
            ''' <summary>
            ''' The row must have been created by this table. Adding a row with a null or duplicate
            ''' qTempTrnID throws, and the row is not added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspFOAAATrnProcessRow(ByVal row As spFOAAATrnProcessRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. For example, ("T1", "U1", "ok", "", 1,
            ''' "M1") yields a row whose PassFlag is 1.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspFOAAATrnProcessRow(ByVal qTempTrnID As String, ByVal qUploadID As String, ByVal Msg As String, ByVal ErrMsg As String, ByVal PassFlag As Integer, ByVal qMasterID As String) As spFOAAATrnProcessRow
                Dim rowspFOAAATrnProcessRow As spFOAAATrnProcessRow = CType(Me.NewRow,spFOAAATrnProcessRow)
                Dim columnValuesArray() As Object = New Object() {qTempTrnID, qUploadID, Msg, ErrMsg, PassFlag, qMasterID}
                ' ItemArray assigns values by position. The array order must match the column
                ' order built in InitClass; reordering either one shifts values into the wrong
                ' columns.
                rowspFOAAATrnProcessRow.ItemArray = columnValuesArray
                ' Constraint checks run during Add. A key that is null, already used or longer
                ' than 19 characters is rejected before the row is returned.
                Me.Rows.Add(rowspFOAAATrnProcessRow)
                Return rowspFOAAATrnProcessRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTempTrnID(ByVal qTempTrnID As String) As spFOAAATrnProcessRow
                ' Looks the key up through the primary key that Constraint1 sets on qTempTrnID.
                ' Returns Nothing when no row has that key.
                Return CType(Me.Rows.Find(New Object() {qTempTrnID}),spFOAAATrnProcessRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone produces the copy through CreateInstance. The clone's fields must
                ' then be re-bound to its own columns, or they would still point at this table's
                ' columns.
                Dim cln As spFOAAATrnProcessDataTable = CType(MyBase.Clone,spFOAAATrnProcessDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Gives the base class a new table of this class whenever it clones or copies the
                ' table.
                Return New spFOAAATrnProcessDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqTempTrnID = MyBase.Columns("qTempTrnID")
                Me.columnqUploadID = MyBase.Columns("qUploadID")
                Me.columnMsg = MyBase.Columns("Msg")
                Me.columnErrMsg = MyBase.Columns("ErrMsg")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqTempTrnID = New System.Data.DataColumn("qTempTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTempTrnID)
                Me.columnqUploadID = New System.Data.DataColumn("qUploadID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUploadID)
                Me.columnMsg = New System.Data.DataColumn("Msg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMsg)
                Me.columnErrMsg = New System.Data.DataColumn("ErrMsg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnErrMsg)
                Me.columnPassFlag = New System.Data.DataColumn("PassFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnqMasterID = New System.Data.DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                ' The last argument marks Constraint1 as the primary key. This is what
                ' FindByqTempTrnID relies on.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqTempTrnID}, true))
                ' A row without qTempTrnID, or with one already in the table, cannot be added.
                Me.columnqTempTrnID.AllowDBNull = false
                Me.columnqTempTrnID.Unique = true
                ' MaxLength limits string values set into the column. For example, a 20-character
                ' qTempTrnID is refused, while 19 characters are accepted.
                Me.columnqTempTrnID.MaxLength = 19
                Me.columnqUploadID.MaxLength = 50
                ' 2147483647 is Integer.MaxValue, so Msg and ErrMsg have no practical length
                ' limit. PassFlag is an Integer column and has no length setting.
                Me.columnMsg.MaxLength = 2147483647
                Me.columnErrMsg.MaxLength = 2147483647
                Me.columnqMasterID.MaxLength = 1000
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspFOAAATrnProcessRow() As spFOAAATrnProcessRow
                Return CType(Me.NewRow,spFOAAATrnProcessRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New spFOAAATrnProcessRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spFOAAATrnProcessRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spFOAAATrnProcessRowChangedEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnProcessRowChanged(Me, New spFOAAATrnProcessRowChangeEvent(CType(e.Row,spFOAAATrnProcessRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spFOAAATrnProcessRowChangingEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnProcessRowChanging(Me, New spFOAAATrnProcessRowChangeEvent(CType(e.Row,spFOAAATrnProcessRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spFOAAATrnProcessRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnProcessRowDeleted(Me, New spFOAAATrnProcessRowChangeEvent(CType(e.Row,spFOAAATrnProcessRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spFOAAATrnProcessRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnProcessRowDeleting(Me, New spFOAAATrnProcessRowChangeEvent(CType(e.Row,spFOAAATrnProcessRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespFOAAATrnProcessRow(ByVal row As spFOAAATrnProcessRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
