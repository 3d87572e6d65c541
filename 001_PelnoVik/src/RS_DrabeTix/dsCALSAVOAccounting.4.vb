' Holds two typed DataTable classes nested in the dsCALSAVOAccounting DataSet:
' BoAAAGLChartCalsavoDataTable, keyed by qGLCode, and a table holding qBankAccNo, qCPCode and
' PaymentEntity columns. A new chart table builds its columns and constraints in InitClass. After
' cloning or deserialization, InitVars reattaches the column fields to the existing columns by
' name. NewRow goes through NewRowFromBuilder to produce the typed row, and the row is validated
' against the column rules when it is added. Base DataTable change notifications are re-raised as
' typed events that carry the typed row, and GetTypedTableSchema supplies the XML schema used when
' the table is serialized.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_DrabeTix
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class BoAAAGLChartCalsavoDataTable
            Inherits TypedTableBase(Of BoAAAGLChartCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after a row has been marked deleted, only when at least one
            ''' handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGLChartCalsavoRowDeleted As BoAAAGLChartCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Use this overload when a row was already filled through its typed properties. The
            ''' overload below builds the row from individual values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoAAAGLChartCalsavoRow(ByVal row As BoAAAGLChartCalsavoRow)
                ' The row must come from this table's NewRow or NewBoAAAGLChartCalsavoRow. A row that
                ' already belongs to a table cannot be added again.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoAAAGLChartCalsavoRow(ByVal qGLCode As String, ByVal MapGL As String, ByVal Description As String, ByVal ValuationGL As Boolean, ByVal TBType As String, ByVal qRptGrpID As String, ByVal qRptGrp1ID As String, ByVal qRptGrp2ID As String, ByVal CashFlag As Short, ByVal BlockFlag As Short, ByVal ExpFlag As Short, ByVal UPRelatedGL As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoAAAGLChartCalsavoRow
                ' NewRow returns the typed row because NewRowFromBuilder is overridden. The row
                ' stays detached until Rows.Add, so nothing is validated against the table yet.
                Dim rowBoAAAGLChartCalsavoRow As BoAAAGLChartCalsavoRow = CType(Me.NewRow,BoAAAGLChartCalsavoRow)
                ' The array order must match the column order created in InitClass, because
                ' ItemArray assigns values by position. Swapping two arguments here would put, for
                ' example, a Description string into MapGL or fail the type conversion for the
                ' Boolean and Int16 columns.
                Dim columnValuesArray() As Object = New Object() {qGLCode, MapGL, Description, ValuationGL, TBType, qRptGrpID, qRptGrp1ID, qRptGrp2ID, CashFlag, BlockFlag, ExpFlag, UPRelatedGL, KeyInDate, KeyInBy}
                ' Values are converted and checked against each column here. For example, a
                ' qGLCode of "1234567" has seven characters, exceeds that column's MaxLength of 6,
                ' and is rejected before the row reaches the table.
                rowBoAAAGLChartCalsavoRow.ItemArray = columnValuesArray
                ' Adding enforces the primary key, so a qGLCode already present in the table
                ' raises a constraint exception and the row is not added.
                Me.Rows.Add(rowBoAAAGLChartCalsavoRow)
                Return rowBoAAAGLChartCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqGLCode(ByVal qGLCode As String) As BoAAAGLChartCalsavoRow
                ' Rows.Find searches by the primary key declared in InitClass (qGLCode alone). It
                ' returns Nothing when no row matches rather than throwing.
                Return CType(Me.Rows.Find(New Object() {qGLCode}),BoAAAGLChartCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into an instance obtained from CreateInstance,
                ' but leaves this class's column fields unset.
                Dim cln As BoAAAGLChartCalsavoDataTable = CType(MyBase.Clone,BoAAAGLChartCalsavoDataTable)
                ' Without this call, the typed column fields of the clone would stay Nothing even
                ' though the columns themselves exist.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning the typed class here lets Clone and Copy cast their result to
                ' BoAAAGLChartCalsavoDataTable.
                Return New BoAAAGLChartCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The columns already exist here, so each field is looked up by its exact name. A
                ' column missing from the collection leaves its field as Nothing instead of
                ' raising an error.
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
                ' Columns are added in the same order that the value-taking Add overload expects
                ' in its ItemArray.
                Me.columnqGLCode = New DataColumn("qGLCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqGLCode)
                Me.columnMapGL = New DataColumn("MapGL", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMapGL)
                Me.columnDescription = New DataColumn("Description", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnValuationGL = New DataColumn("ValuationGL", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValuationGL)
                Me.columnTBType = New DataColumn("TBType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBType)
                Me.columnqRptGrpID = New DataColumn("qRptGrpID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrpID)
                Me.columnqRptGrp1ID = New DataColumn("qRptGrp1ID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrp1ID)
                Me.columnqRptGrp2ID = New DataColumn("qRptGrp2ID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrp2ID)
                Me.columnCashFlag = New DataColumn("CashFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashFlag)
                Me.columnBlockFlag = New DataColumn("BlockFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBlockFlag)
                Me.columnExpFlag = New DataColumn("ExpFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpFlag)
                Me.columnUPRelatedGL = New DataColumn("UPRelatedGL", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPRelatedGL)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes qGLCode the table's primary key, which is what
                ' FindByqGLCode relies on. Duplicate qGLCode values are rejected when a row is
                ' added or changed.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqGLCode}, true))
                Me.columnqGLCode.AllowDBNull = false
                Me.columnqGLCode.Unique = true
                ' MaxLength limits string length in characters. MapGL allows up to 16, Description
                ' up to 500, TBType up to 3, the three report group IDs up to 10, UPRelatedGL up
                ' to 6 and KeyInBy up to 20.
                Me.columnqGLCode.MaxLength = 6
                Me.columnMapGL.AllowDBNull = false
                Me.columnMapGL.MaxLength = 16
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                ' The Boolean, Int16 and DateTime columns carry only the non-null rule, since
                ' MaxLength applies to string columns.
                Me.columnValuationGL.AllowDBNull = false
                Me.columnTBType.AllowDBNull = false
                Me.columnTBType.MaxLength = 3
                Me.columnqRptGrpID.AllowDBNull = false
                Me.columnqRptGrpID.MaxLength = 10
                Me.columnqRptGrp1ID.AllowDBNull = false
                Me.columnqRptGrp1ID.MaxLength = 10
                Me.columnqRptGrp2ID.AllowDBNull = false
                Me.columnqRptGrp2ID.MaxLength = 10
                ' Every column in this table rejects DBNull, so a row must have all fourteen
                ' values set before it can be added.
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
                ' The returned row is detached and unvalidated. It must be filled and then passed
                ' to AddBoAAAGLChartCalsavoRow.
                Return CType(Me.NewRow,BoAAAGLChartCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this method, so every row the table creates is a
                ' BoAAAGLChartCalsavoRow and the casts in this class succeed.
                Return New BoAAAGLChartCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base table, which uses it when creating row
                ' arrays.
                Return GetType(BoAAAGLChartCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base notification runs first so that ordinary DataTable RowChanged handlers
                ' see the change before the typed event is raised.
                MyBase.OnRowChanged(e)
                ' The Is Nothing check skips creating the typed event arguments when no typed
                ' handler is attached.
                If (Not (Me.BoAAAGLChartCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoAAAGLChartCalsavoRowChanged(Me, New BoAAAGLChartCalsavoRowChangeEvent(CType(e.Row,BoAAAGLChartCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is committed. Typed handlers receive the row together
                ' with the pending action.
                MyBase.OnRowChanging(e)
                If (Not (Me.BoAAAGLChartCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoAAAGLChartCalsavoRowChanging(Me, New BoAAAGLChartCalsavoRowChangeEvent(CType(e.Row,BoAAAGLChartCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state, so handlers that read its current
                ' column values get a DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoAAAGLChartCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoAAAGLChartCalsavoRowDeleted(Me, New BoAAAGLChartCalsavoRowChangeEvent(CType(e.Row,BoAAAGLChartCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before the row is marked deleted, while its values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoAAAGLChartCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoAAAGLChartCalsavoRowDeleting(Me, New BoAAAGLChartCalsavoRowChangeEvent(CType(e.Row,BoAAAGLChartCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAGLChartCalsavoRow(ByVal row As BoAAAGLChartCalsavoRow)
                ' Rows.Remove deletes the row and accepts the change at once. The row therefore
                ' leaves no pending deletion for a later save, unlike calling Delete on the row.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table on request of the XML serializer. It also
            ''' makes sure the DataSet's own schema is present in the caller's schema set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' The first wildcard accepts any number of elements from the XML Schema namespace,
                ' including none, and validates them laxly.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which carries the table's rows and their change state.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the DataSet namespace and the table class name, so a
                ' reader can resolve which typed table the XML belongs to.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoAAAGLChartCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable produces the full DataSet schema. It is compared with any
                ' schema already registered under the same target namespace.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1, and every candidate
                        ' schema is then compared with it byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is cleared for each candidate so that a longer earlier schema
                            ' cannot leave trailing bytes behind.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot match, so the byte walk runs
                            ' only when both lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop has no body, because the ReadByte calls in its
                                ' condition both advance the streams and compare them. It stops at
                                ' the end of s1 or at the first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the existing schema
                                ' is kept and nothing new is added to the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit, including
                        ' the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Runs when the namespace was absent or no registered schema counted as a match.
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
            ''' Holds the qBankAccNo column object, returned by qBankAccNoColumn.
            ''' </summary>
            Private columnqBankAccNo As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnPaymentEntity As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before the columns are built, so the schema is attached
                ' under that name.
                MyBase.New
                Me.TableName = "paaDORDAVIOBankAccountCalsavoSelectByPaymentEntity"
                ' InitClass runs between BeginInit and EndInit, which bracket the table's
                ' initialization as a single step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies table-level settings from another table without copying its columns or
                ' rows. The source table must belong to a DataSet, because its DataSet's settings
                ' are read for comparison.
                MyBase.New
                Me.TableName = table.TableName
                ' Each setting is copied only when the source table overrides its DataSet's value.
                ' Otherwise the new table keeps following the value of the DataSet it is placed
                ' in.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form. For example, a table using fr-FR
                ' inside a DataSet using en-US gets fr-FR copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since they have no
                ' DataSet-level value to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the serialized table. InitVars then runs so that
                ' this class's column fields are set, because the base constructor does not assign
                ' them.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Equals Rows.Count. Browsable(False) keeps this property out of designer
                    ' property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow
                Get
                    ' As the default property, this allows table(i) to return a typed row. An
                    ' index outside 0 to Count - 1 throws from Rows(index).
                    Return CType(Me.Rows(index),paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised before a row change is committed, carrying the typed row and the pending
            ''' DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChanging As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row change has been applied.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChanged As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row is marked deleted, while its values can still be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowDeleting As paaDORDAVIOBankAccountCalsavoSelectByPaymentEntityRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
