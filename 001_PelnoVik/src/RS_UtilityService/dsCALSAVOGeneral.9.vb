' Defines strongly typed DataTable classes nested in the dsCALSAVOGeneral DataSet: one keyed on
' the pair qRptName and sp_Name, and one exposing the LimitType, ABFCorpEvent, LimitPercentage,
' KeyInDate and KeyInBy columns. A table created directly builds its schema once in InitClass.
' When a table is rebuilt by cloning or deserialization, InitVars looks its columns up again by
' name, so the typed column properties stay valid on those paths too. Rows come from
' NewRowFromBuilder, which lets the indexer, Find and the event relays cast plain DataRow values
' to the typed row class. The shared GetTypedTableSchema method supplies the XML schema used when
' a table is serialized on its own, and adds the dataset schema to the caller's schema set only if
' no byte-identical copy is already there.
Imports System.Runtime.Serialization

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class aaDORDAVIORptDataDependencyListDataTable
            Inherits TypedTableBase(Of aaDORDAVIORptDataDependencyListRow)
            
            ''' <summary>
            ''' Bound to the qRptName column by InitClass or InitVars and Nothing until one of them
            ''' runs on this instance, which is why the public constructor, the deserialization
            ''' constructor and Clone each call one of them.
            ''' </summary>
            Private columnqRptName As DataColumn
            
            ''' <summary>
            ''' Follows the same binding rule as columnqRptName and holds the column that forms the
            ''' second half of the table's key.
            ''' </summary>
            Private columnsp_Name As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIORptDataDependencyList"
                ' TableName is set before the schema is built, and the column and constraint
                ' additions in InitClass are bracketed by BeginInit and EndInit.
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
                ' owning DataSet, so a setting the source merely inherited is not pinned on the
                ' new table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString text, so two distinct culture objects for
                ' "en-US" count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores columns and rows from info, and InitVars then
                ' points the typed column fields at those restored columns; without it
                ' qRptNameColumn and sp_NameColumn would return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptNameColumn() As DataColumn
                Get
                    Return Me.columnqRptName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property sp_NameColumn() As DataColumn
                Get
                    Return Me.columnsp_Name
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Mirrors Rows.Count, which includes rows marked Deleted but not yet accepted;
                    ' Browsable(false) hides it from designers.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIORptDataDependencyListRow
                Get
                    ' Throws when index is outside 0 to Count - 1; the cast holds because
                    ' NewRowFromBuilder makes every row of this table the typed class.
                    Return CType(Me.Rows(index),aaDORDAVIORptDataDependencyListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised by the OnRowChanging override below, after the base handler runs, with the
            ''' row cast to the typed class and the original DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptDataDependencyListRowChanging As aaDORDAVIORptDataDependencyListRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowChanged once a change has been committed to the row.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptDataDependencyListRowChanged As aaDORDAVIORptDataDependencyListRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleting before the row is marked Deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptDataDependencyListRowDeleting As aaDORDAVIORptDataDependencyListRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleted after the row is marked Deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptDataDependencyListRowDeleted As aaDORDAVIORptDataDependencyListRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIORptDataDependencyListRow(ByVal row As aaDORDAVIORptDataDependencyListRow)
                ' The row must have been created by this table, for example by
                ' NewaaDORDAVIORptDataDependencyListRow. The key and not-null rules apply on Add.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIORptDataDependencyListRow(ByVal qRptName As String, ByVal sp_Name As String) As aaDORDAVIORptDataDependencyListRow
                ' The typed row comes from NewRow, so it carries this table's schema; ItemArray
                ' then fills it by position, which must match the column order fixed in InitClass:
                ' qRptName first, sp_Name second. Values longer than 50 or 150 characters are
                ' rejected on assignment. On Add, a repeated pair such as ("R1", "spA") twice
                ' throws ConstraintException on the second call.
                Dim rowaaDORDAVIORptDataDependencyListRow As aaDORDAVIORptDataDependencyListRow = CType(Me.NewRow,aaDORDAVIORptDataDependencyListRow)
                Dim columnValuesArray() As Object = New Object() {qRptName, sp_Name}
                rowaaDORDAVIORptDataDependencyListRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIORptDataDependencyListRow)
                Return rowaaDORDAVIORptDataDependencyListRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRptNamesp_Name(ByVal qRptName As String, ByVal sp_Name As String) As aaDORDAVIORptDataDependencyListRow
                ' Uses the primary key declared through Constraint1, with values in key order
                ' qRptName then sp_Name, and returns Nothing when nothing matches.
                ' FindByqRptNamesp_Name("R1", "spA") finds a row added as ("R1", "spA") but not
                ' one added as ("spA", "R1"); letter case is matched according to CaseSensitive.
                Return CType(Me.Rows.Find(New Object() {qRptName, sp_Name}),aaDORDAVIORptDataDependencyListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone builds the new table through CreateInstance and copies the schema
                ' but not the rows; the clone's typed column fields are unset until InitVars binds
                ' them to its copied columns.
                Dim cln As aaDORDAVIORptDataDependencyListDataTable = CType(MyBase.Clone,aaDORDAVIORptDataDependencyListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Makes base operations such as Clone produce this typed class rather than a plain
                ' DataTable, which the cast in Clone relies on.
                Return New aaDORDAVIORptDataDependencyListDataTable
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks columns up by name, so these names must match InitClass; a name missing
                ' from Columns leaves its field Nothing instead of raising an error.
                Me.columnqRptName = MyBase.Columns("qRptName")
                Me.columnsp_Name = MyBase.Columns("sp_Name")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns must exist before the constraint that references them, and the order in
                ' which they are added fixes the ItemArray positions used when adding rows by
                ' value.
                Me.columnqRptName = New DataColumn("qRptName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptName)
                Me.columnsp_Name = New DataColumn("sp_Name", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnsp_Name)
                ' The True argument makes Constraint1 the primary key, which Rows.Find needs. Only
                ' the pair must be unique: ("R1", "spA") and ("R1", "spB") can coexist.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqRptName, Me.columnsp_Name}, true))
                ' Both key columns reject DBNull, so a row missing either value fails when it is
                ' added; MaxLength caps qRptName at 50 characters and sp_Name at 150.
                Me.columnqRptName.AllowDBNull = false
                Me.columnqRptName.MaxLength = 50
                Me.columnsp_Name.AllowDBNull = false
                Me.columnsp_Name.MaxLength = 150
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIORptDataDependencyListRow() As aaDORDAVIORptDataDependencyListRow
                ' Returns a detached typed row; it joins the table only when it is passed to
                ' AddaaDORDAVIORptDataDependencyListRow.
                Return CType(Me.NewRow,aaDORDAVIORptDataDependencyListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this for each new row, which is what makes every row in
                ' the table the typed class.
                Return New aaDORDAVIORptDataDependencyListRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base DataTable.
                Return GetType(aaDORDAVIORptDataDependencyListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, then the typed event is raised with the same row
                ' and action.
                MyBase.OnRowChanged(e)
                RaiseEvent aaDORDAVIORptDataDependencyListRowChanged(Me, New aaDORDAVIORptDataDependencyListRowChangeEvent(CType(e.Row,aaDORDAVIORptDataDependencyListRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is committed, so an exception thrown by a handler of
                ' either event stops the change.
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIORptDataDependencyListRowChanging(Me, New aaDORDAVIORptDataDependencyListRowChangeEvent(CType(e.Row,aaDORDAVIORptDataDependencyListRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The row is already marked Deleted here, so handlers that read its current values
                ' get DeletedRowInaccessibleException and must read the Original version instead.
                RaiseEvent aaDORDAVIORptDataDependencyListRowDeleted(Me, New aaDORDAVIORptDataDependencyListRowChangeEvent(CType(e.Row,aaDORDAVIORptDataDependencyListRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Raised while the row still holds its current values, before it is marked
                ' Deleted.
                RaiseEvent aaDORDAVIORptDataDependencyListRowDeleting(Me, New aaDORDAVIORptDataDependencyListRowChangeEvent(CType(e.Row,aaDORDAVIORptDataDependencyListRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIORptDataDependencyListRow(ByVal row As aaDORDAVIORptDataDependencyListRow)
                ' Rows.Remove detaches the row at once instead of marking it Deleted, so the table
                ' keeps no deletion record for that row.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds a complex type with a sequence of two wildcards and two fixed attributes,
                ' makes sure the dataset schema is present in xs, and returns the type on every
                ' path.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                ' The first wildcard admits inline schema elements from the XML Schema namespace;
                ' MinOccurs 0 makes it optional, and Decimal.MaxValue means no upper bound.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                ' The second wildcard requires at least one element from the diffgram namespace;
                ' with MaxOccurs left at its default, that means exactly one. Lax processing
                ' validates matched elements only when a schema for them is known.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' The fixed namespace and tableTypeName attributes record the dataset namespace
                ' and this class's type name on the table's schema type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIORptDataDependencyListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Serialized schemas are compared byte for byte against each schema xs already
                ' holds for the same target namespace, and an identical one stops the method
                ' before anything is added.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the dataset schema once, while s2 is refilled for each candidate.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clearing s2 before each write stops bytes left from a longer earlier
                            ' candidate from being compared.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Serializations of different lengths cannot be identical, so those
                            ' candidates skip the byte loop.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together while their bytes agree. For s1 =
                                ' A B C and s2 = A X C, the first pass reads A and A and reaches
                                ' position 1; the second reads B against X and stops at position
                                ' 2, which is short of 3, so there is no match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the
                                ' identical schema is already registered.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return, so both streams are
                        ' closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched byte for byte; a
                ' differing schema under the same namespace is added alongside the existing ones.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOPriceChangeLimitCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOPriceChangeLimitCalsavoRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Uses the same setup sequence as the other table: it sets the name first, then
                ' builds the schema through InitClass between BeginInit and EndInit.
                MyBase.New
                Me.TableName = "aaDORDAVIOPriceChangeLimitCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Like the other table's copy constructor, this creates no columns and requires
                ' the source table to belong to a DataSet.
                MyBase.New
                Me.TableName = table.TableName
                ' Only settings that differ from the DataSet are copied, so inherited
                ' CaseSensitive, Locale and Namespace values keep following the DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' After the base constructor restores the columns, InitVars rebinds the typed
                ' column fields; without it the column properties below return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LimitTypeColumn() As DataColumn
                Get
                    ' Each column property returns its field as bound by InitClass or InitVars,
                    ' for use as a column reference in row access or expressions.
                    Return Me.columnLimitType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ABFCorpEventColumn() As DataColumn
                Get
                    Return Me.columnABFCorpEvent
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LimitPercentageColumn() As DataColumn
                Get
                    Return Me.columnLimitPercentage
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Mirrors Rows.Count, including rows marked Deleted but not yet accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOPriceChangeLimitCalsavoRow
                Get
                    ' The cast relies on the rows of this table being created as the typed row
                    ' class.
                    Return CType(Me.Rows(index),aaDORDAVIOPriceChangeLimitCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers receive the typed row change argument before a change is committed to a row
            ''' of this table.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOPriceChangeLimitCalsavoRowChanging As aaDORDAVIOPriceChangeLimitCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
