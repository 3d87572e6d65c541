' Two typed DataTables are defined here: a fund list whose rows are looked up by a fund code, and
' a result table with a single Msg column. Rows are always created through NewRow, which calls
' NewRowFromBuilder, so every row in a table is its typed row class and the casts in Find, Item
' and the events hold. Column fields are filled in one of two ways: InitClass builds the columns,
' while InitVars looks up columns that already exist after Clone or deserialization. Base
' DataTable row notifications are passed on as typed events, but only when a handler is attached.
' GetTypedTableSchema supplies the XML schema and adds the DataSet schema to a schema set only
' once.
Imports System.Runtime.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProUTFFo
        Inherits System.Data.DataSet
        
        Partial Public Class aaDORDAVIOFundCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of aaDORDAVIOFundCalsavoRow)
            
            ''' <summary>
            ''' Changing and Deleting fire before the change takes effect, and Changed and Deleted
            ''' fire after it, because each is raised from the matching base override further down.
            ''' An exception thrown from a handler comes back to the code that made the change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFundCalsavoRowChanging As aaDORDAVIOFundCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFundCalsavoRowChanged As aaDORDAVIOFundCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFundCalsavoRowDeleting As aaDORDAVIOFundCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFundCalsavoRowDeleted As aaDORDAVIOFundCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewaaDORDAVIOFundCalsavoRow and must still be
            ''' detached. Adding a row that belongs to another table, or one that is already added,
            ''' throws. A qFundCode that is already present breaks Constraint1 and throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOFundCalsavoRow(ByVal row As aaDORDAVIOFundCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOFundCalsavoRow(ByVal qFundCode As String, ByVal FundName As String, ByVal FundDesc As String, ByVal UTFlag As Short, ByVal ForeignFlag As Short, ByVal FundCurrency As String, ByVal FundPrefixMap As String) As aaDORDAVIOFundCalsavoRow
                Dim rowaaDORDAVIOFundCalsavoRow As aaDORDAVIOFundCalsavoRow = CType(Me.NewRow,aaDORDAVIOFundCalsavoRow)
                ' The values go by position, so the array order must match the order in which
                ' InitClass adds the columns. For example, element 0 goes to qFundCode and element
                ' 5 goes to FundCurrency. A value longer than its column's MaxLength is rejected,
                ' such as a four-character currency.
                Dim columnValuesArray() As Object = New Object() {qFundCode, FundName, FundDesc, UTFlag, ForeignFlag, FundCurrency, FundPrefixMap}
                rowaaDORDAVIOFundCalsavoRow.ItemArray = columnValuesArray
                ' The row joins the table only here, so the uniqueness check on qFundCode runs at
                ' this point, not when ItemArray is set.
                Me.Rows.Add(rowaaDORDAVIOFundCalsavoRow)
                Return rowaaDORDAVIOFundCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCode(ByVal qFundCode As String) As aaDORDAVIOFundCalsavoRow
                ' The lookup uses the primary key that Constraint1 sets on qFundCode. It returns
                ' Nothing when no row has that code.
                Return CType(Me.Rows.Find(New Object() {qFundCode}),aaDORDAVIOFundCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema but not the rows, and it creates the instance
                ' through CreateInstance. The column fields of the copy are still empty, so
                ' InitVars must bind them by name before any typed column access.
                Dim cln As aaDORDAVIOFundCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOFundCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base cloning code calls this to get the typed class rather than a plain
                ' DataTable.
                Return New aaDORDAVIOFundCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' A lookup by name gives Nothing if the column is missing, so a renamed column
                ' leaves its field empty instead of failing here.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnFundDesc = MyBase.Columns("FundDesc")
                Me.columnUTFlag = MyBase.Columns("UTFlag")
                Me.columnForeignFlag = MyBase.Columns("ForeignFlag")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
                Me.columnFundPrefixMap = MyBase.Columns("FundPrefixMap")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here sets the ItemArray order that
                ' AddaaDORDAVIOFundCalsavoRow relies on.
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New System.Data.DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnFundDesc = New System.Data.DataColumn("FundDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundDesc)
                Me.columnUTFlag = New System.Data.DataColumn("UTFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFlag)
                Me.columnForeignFlag = New System.Data.DataColumn("ForeignFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForeignFlag)
                Me.columnFundCurrency = New System.Data.DataColumn("FundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnFundPrefixMap = New System.Data.DataColumn("FundPrefixMap", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundPrefixMap)
                ' The final True makes Constraint1 the table's primary key. FindByqFundCode
                ' depends on this key.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqFundCode}, true))
                ' qFundCode must be non-null, unique and at most 15 characters. Every other column
                ' is also non-null.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.Unique = true
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundName.AllowDBNull = false
                ' The names and descriptions allow up to 350 characters, the currency 3, and
                ' FundPrefixMap 20. UTFlag and ForeignFlag are Short values with no length limit.
                Me.columnFundName.MaxLength = 350
                Me.columnFundDesc.AllowDBNull = false
                Me.columnFundDesc.MaxLength = 350
                Me.columnUTFlag.AllowDBNull = false
                Me.columnForeignFlag.AllowDBNull = false
                Me.columnFundCurrency.AllowDBNull = false
                Me.columnFundCurrency.MaxLength = 3
                Me.columnFundPrefixMap.AllowDBNull = false
                Me.columnFundPrefixMap.MaxLength = 20
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOFundCalsavoRow() As aaDORDAVIOFundCalsavoRow
                ' The new row is detached. It joins the table only when passed to
                ' AddaaDORDAVIOFundCalsavoRow.
                Return CType(Me.NewRow,aaDORDAVIOFundCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' NewRow calls this, so every row this table creates is an
                ' aaDORDAVIOFundCalsavoRow.
                Return New aaDORDAVIOFundCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base DataTable uses this type when it needs to know what row class the table
                ' holds.
                Return GetType(aaDORDAVIOFundCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Base handlers run first. The typed event then fires only when something is
                ' subscribed, so no event argument object is built otherwise. The cast always
                ' succeeds because every row comes from NewRowFromBuilder.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOFundCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFundCalsavoRowChanged(Me, New aaDORDAVIOFundCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFundCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' This runs before the change is applied, so a handler sees the row's values from
                ' before the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOFundCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFundCalsavoRowChanging(Me, New aaDORDAVIOFundCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFundCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The row is already marked deleted here, so reading its current values throws.
                ' Handlers must read the original version instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOFundCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFundCalsavoRowDeleted(Me, New aaDORDAVIOFundCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFundCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Raised before the row is marked deleted, so its current values can still be
                ' read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOFundCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFundCalsavoRowDeleting(Me, New aaDORDAVIOFundCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFundCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOFundCalsavoRow(ByVal row As aaDORDAVIOFundCalsavoRow)
                ' Remove takes the row out entirely instead of marking it deleted, so no pending
                ' deletion is left for a later save.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The type holds lax wildcards for the XML Schema namespace (zero or more) and the
                ' diffgram namespace (at least one). It also holds fixed attributes that name the
                ' DataSet namespace and this table type.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProUTFFo is created only to read its Namespace and schema. It holds no
                ' data.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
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
                attribute2.FixedValue = "aaDORDAVIOFundCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The DataSet schema is added only if no identical schema is already in the set.
                ' Identity is tested by comparing the serialized bytes of each schema under the
                ' same target namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' The length is reset for each candidate so the bytes of an earlier
                            ' schema cannot remain and distort the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths rule out a match without reading any bytes. Only
                            ' schemas of equal length are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop moves both streams forward while their bytes match. For
                                ' example, with two 500-byte schemas that first differ at byte
                                ' 120, Position stops at 120, not 500, and the next schema is
                                ' tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The existing
                                ' schema is then reused, and the early return skips the add below.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This runs when the namespace is absent or no schema under it matched byte for
                ' byte. A schema that differs only slightly is still added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spAutoCreateMaturedFundOPOrderDataTable
            Inherits System.Data.TypedTableBase(Of spAutoCreateMaturedFundOPOrderRow)
            
            ''' <summary>
            ''' This field holds the table's only column, which MsgColumn returns.
            ''' </summary>
            Private columnMsg As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spAutoCreateMaturedFundOPOrder"
                ' InitClass runs inside BeginInit and EndInit, so the table stays in
                ' initialization mode while its columns are set up.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' DataSet's values. Otherwise the new table keeps its own defaults for them.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, not as objects.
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
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data. InitVars
                ' then binds the column field to them, since InitClass does not run on this path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MsgColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMsg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked deleted whose deletion has not yet been
                    ' accepted. For example, deleting one of three rows still reports 3.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spAutoCreateMaturedFundOPOrderRow
                Get
                    ' An index outside 0 to Count − 1 throws. The cast relies on every row being
                    ' of the typed row class.
                    Return CType(Me.Rows(index),spAutoCreateMaturedFundOPOrderRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised before a row change takes effect, with the row passed in as its typed class.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spAutoCreateMaturedFundOPOrderRowChanging As spAutoCreateMaturedFundOPOrderRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row change has been applied.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spAutoCreateMaturedFundOPOrderRowChanged As spAutoCreateMaturedFundOPOrderRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row is marked deleted, while its current values can still be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spAutoCreateMaturedFundOPOrderRowDeleting As spAutoCreateMaturedFundOPOrderRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
