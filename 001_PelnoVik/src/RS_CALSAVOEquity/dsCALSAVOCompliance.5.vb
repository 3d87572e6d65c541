' Holds compliance limit data in a typed DataSet with two tables: per-user transaction limits
' keyed by user, asset class and type, and threshold tiers. The tables bind their column fields in
' InitClass when new, and rebind them by name in InitVars after a clone or deserialization. Typed
' rows come from NewRowFromBuilder, and base DataTable row events are raised again as typed events
' carrying the cast row and its action. Rows are added either as a prepared row or built from
' values in column order, and the three-column primary key set in InitClass is what Find uses.
' GetTypedTableSchema supplies the table's XML schema and adds the dataset schema to the caller's
' set only when no byte-identical copy is already there.
Namespace RS_CALSAVOEquity
    
    Partial Public Class dsCALSAVOCompliance
        Inherits System.Data.DataSet
        
        Partial Public Class _Limit_TransactionLimitCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of _Limit_TransactionLimitCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base handlers have run, with the row already cast
            ''' to the typed row class.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_TransactionLimitCalsavoRowChanged As _Limit_TransactionLimitCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row still holds its values, so handlers can
            ''' still read the key columns.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_TransactionLimitCalsavoRowDeleting As _Limit_TransactionLimitCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the deletion has taken effect; the row's current
            ''' values may no longer be readable through the typed accessors.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_TransactionLimitCalsavoRowDeleted As _Limit_TransactionLimitCalsavoRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_Limit_TransactionLimitCalsavoRow(ByVal row As _Limit_TransactionLimitCalsavoRow)
                ' The row must be a detached row created by this table's NewRow or
                ' New_Limit_TransactionLimitCalsavoRow, or Rows.Add throws. Adding also runs the
                ' primary-key and non-null checks set in InitClass, so a duplicate key or an unset
                ' column fails here.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_Limit_TransactionLimitCalsavoRow(ByVal qUserID As String, ByVal ComplianceAssetClass As String, ByVal Type As String, ByVal Threshold As Double, ByVal TransactionLimit As Double, ByVal AdditionalLimit As Double, ByVal CheckLevel As Integer, ByVal ActiveFlag As Boolean, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _Limit_TransactionLimitCalsavoRow
                ' NewRow gives a detached row carrying this table's schema, and it is not yet in
                ' Rows.
                Dim newRow As _Limit_TransactionLimitCalsavoRow = CType(Me.NewRow,_Limit_TransactionLimitCalsavoRow)
                ' Values must follow the column order exactly: qUserID, ComplianceAssetClass,
                ' Type, Threshold, TransactionLimit, AdditionalLimit, CheckLevel, ActiveFlag,
                ' KeyInDate, KeyInBy. For example, a Threshold of 1000.0 lands at index 3, and
                ' swapping two Double arguments silently swaps their columns.
                Dim columnValuesArray() As Object = New Object() {qUserID, ComplianceAssetClass, Type, Threshold, TransactionLimit, AdditionalLimit, CheckLevel, ActiveFlag, KeyInDate, KeyInBy}
                ' Assigning ItemArray converts each value to its column's type and applies the
                ' MaxLength limits from InitClass. A qUserID longer than 50 characters, or a
                ' ComplianceAssetClass longer than 10, throws here before the row is ever added.
                newRow.ItemArray = columnValuesArray
                ' The row is added only after it is fully filled, so the unique-key and non-null
                ' checks see final values. A second call with the same qUserID,
                ' ComplianceAssetClass and Type throws ConstraintException, and that row never
                ' joins the table.
                Me.Rows.Add(newRow)
                Return newRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqUserIDComplianceAssetClassType(ByVal qUserID As String, ByVal ComplianceAssetClass As String, ByVal Type As String) As _Limit_TransactionLimitCalsavoRow
                ' Rows.Find searches the primary key, so the array must list the key values in key
                ' order: qUserID, ComplianceAssetClass, Type. It returns Nothing when no row
                ' matches, and string matching follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qUserID, ComplianceAssetClass, Type}),_Limit_TransactionLimitCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' MyBase.Clone copies the schema but not the rows, and it builds the copy through
                ' CreateInstance, so the cast succeeds. The copy's column fields start empty,
                ' which is why InitVars must run before the clone's column properties are used.
                Dim cln As _Limit_TransactionLimitCalsavoDataTable = CType(MyBase.Clone,_Limit_TransactionLimitCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base Clone calls this, so clones are this typed class rather than a plain
                ' DataTable.
                Return New _Limit_TransactionLimitCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by name in the existing Columns collection instead of
                ' creating it. If a column with that name is absent, its field ends up Nothing. It
                ' is needed wherever the columns already exist but the fields were never set, such
                ' as after Clone.
                Me.columnqUserID = MyBase.Columns("qUserID")
                Me.columnComplianceAssetClass = MyBase.Columns("ComplianceAssetClass")
                Me.columnType = MyBase.Columns("Type")
                Me.columnThreshold = MyBase.Columns("Threshold")
                Me.columnTransactionLimit = MyBase.Columns("TransactionLimit")
                Me.columnAdditionalLimit = MyBase.Columns("AdditionalLimit")
                Me.columnCheckLevel = MyBase.Columns("CheckLevel")
                Me.columnActiveFlag = MyBase.Columns("ActiveFlag")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Add calls fixes the ItemArray positions used by
                ' Add_Limit_TransactionLimitCalsavoRow.
                Me.columnqUserID = New System.Data.DataColumn("qUserID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUserID)
                Me.columnComplianceAssetClass = New System.Data.DataColumn("ComplianceAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnComplianceAssetClass)
                Me.columnType = New System.Data.DataColumn("Type", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnType)
                Me.columnThreshold = New System.Data.DataColumn("Threshold", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnThreshold)
                Me.columnTransactionLimit = New System.Data.DataColumn("TransactionLimit", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTransactionLimit)
                Me.columnAdditionalLimit = New System.Data.DataColumn("AdditionalLimit", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAdditionalLimit)
                Me.columnCheckLevel = New System.Data.DataColumn("CheckLevel", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckLevel)
                Me.columnActiveFlag = New System.Data.DataColumn("ActiveFlag", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActiveFlag)
                Me.columnKeyInDate = New System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True makes the three columns together the primary key that Find uses.
                ' Only the full combination must be unique: two rows may share a qUserID as long
                ' as ComplianceAssetClass or Type differs.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqUserID, Me.columnComplianceAssetClass, Me.columnType}, true))
                ' Key columns reject DBNull, and their string lengths are capped at 50, 10 and 20
                ' characters in that order.
                Me.columnqUserID.AllowDBNull = false
                Me.columnqUserID.MaxLength = 50
                Me.columnComplianceAssetClass.AllowDBNull = false
                Me.columnComplianceAssetClass.MaxLength = 10
                Me.columnType.AllowDBNull = false
                Me.columnType.MaxLength = 20
                ' Every column, not only the key, rejects DBNull. A row from
                ' New_Limit_TransactionLimitCalsavoRow must therefore have all ten values set
                ' before it is added, or the Add fails on the first unset column.
                Me.columnThreshold.AllowDBNull = false
                Me.columnTransactionLimit.AllowDBNull = false
                Me.columnAdditionalLimit.AllowDBNull = false
                Me.columnCheckLevel.AllowDBNull = false
                Me.columnActiveFlag.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_Limit_TransactionLimitCalsavoRow() As _Limit_TransactionLimitCalsavoRow
                ' Returns a detached row that the caller fills through its typed properties and
                ' then passes to the single-argument Add_Limit_TransactionLimitCalsavoRow; until
                ' then it is not in Rows and Find cannot see it.
                Return CType(Me.NewRow,_Limit_TransactionLimitCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Makes NewRow produce typed rows, which the casts in
                ' Add_Limit_TransactionLimitCalsavoRow and New_Limit_TransactionLimitCalsavoRow depend on.
                Return New _Limit_TransactionLimitCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class it holds, matching the class that
                ' NewRowFromBuilder creates.
                Return GetType(_Limit_TransactionLimitCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base method runs first, so plain RowChanged subscribers are notified before
                ' the typed event fires.
                MyBase.OnRowChanged(e)
                ' The cast cannot fail for rows in this table, because every row is created
                ' through NewRowFromBuilder.
                RaiseEvent _Limit_TransactionLimitCalsavoRowChanged(Me, New _Limit_TransactionLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TransactionLimitCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Same order as OnRowChanged: untyped RowChanging handlers run first, then the
                ' typed changing event with the proposed action.
                RaiseEvent _Limit_TransactionLimitCalsavoRowChanging(Me, New _Limit_TransactionLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TransactionLimitCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' Follows the same base-first order for the deleted notification.
                RaiseEvent _Limit_TransactionLimitCalsavoRowDeleted(Me, New _Limit_TransactionLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TransactionLimitCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' An exception thrown by a handler here propagates out of the delete call before
                ' the row is marked deleted.
                RaiseEvent _Limit_TransactionLimitCalsavoRowDeleting(Me, New _Limit_TransactionLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TransactionLimitCalsavoRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_Limit_TransactionLimitCalsavoRow(ByVal row As _Limit_TransactionLimitCalsavoRow)
                ' Rows.Remove takes the row out entirely instead of marking it Deleted, so no
                ' pending deletion remains for a later save; use the row's Delete to keep one.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type for the table: a sequence of any number of XML Schema
                ' elements followed by one required diffgram element, plus two fixed attributes
                ' that give the dataset namespace and this table's type name.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue serves as the unbounded upper limit for the schema elements.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_Limit_TransactionLimitCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema of the whole dataset, which is what gets compared with, or added to,
                ' the caller's set.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison is needed only when the set already holds schemas for this target
                ' namespace; otherwise it falls straight through to the Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1, and each candidate is
                        ' written into s2, which SetLength(0) empties between candidates.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter; only same-size candidates get
                            ' the byte-by-byte comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test, and the loop ends at the
                                ' first differing byte or when s1 is exhausted.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means the candidate matched, so the
                                ' method returns without adding a duplicate schema to the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early return as well as on exceptions, so both memory
                        ' streams are closed on every path out of the Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched, so the dataset
                ' schema joins the caller's set exactly here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOThresholdTierCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of aaDORDAVIOThresholdTierCalsavoRow)
            
            ''' <summary>
            ''' Sets TableName first, then builds the columns between BeginInit and EndInit, so the
            ''' table's initialization is completed once at EndInit rather than after each column is
            ''' added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOThresholdTierCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when it differs from the source's dataset, so a
                ' matching table keeps inheriting the setting of the dataset it joins. The source
                ' table must belong to a DataSet, or table.DataSet is Nothing and this line
                ' throws.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, and the locale is copied only when
                ' the source table overrides its dataset's locale.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, but no columns or rows
                ' come across from the source table.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' then binds the column fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTierIDColumn() As System.Data.DataColumn
                Get
                    ' Like the other column properties, this returns the field set by InitClass or
                    ' InitVars, and it is Nothing before either has run.
                    Return Me.columnqTierID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TriggerFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTriggerFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActiveFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnActiveFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted that have not yet been accepted, so
                    ' it can exceed the number of rows a caller would see as live.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOThresholdTierCalsavoRow
                Get
                    ' An index outside 0 to Count-1 throws, and the cast assumes every row in Rows
                    ' is the typed row class.
                    Return CType(Me.Rows(index),aaDORDAVIOThresholdTierCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart to RowChanging, carrying the row being changed and its proposed
            ''' action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOThresholdTierCalsavoRowChanging As aaDORDAVIOThresholdTierCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart to RowChanged, carrying the changed row and the action that was
            ''' applied.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOThresholdTierCalsavoRowChanged As aaDORDAVIOThresholdTierCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
