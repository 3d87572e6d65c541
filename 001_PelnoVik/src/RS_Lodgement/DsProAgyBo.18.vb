' Models two tables of a typed ADO.NET DataSet: policy lodgement records, unique by policy number
' and product code, and agent commission category records. Each table builds its columns and rules
' once on construction, then binds its typed column fields by name whenever the schema is rebuilt,
' as in clone or deserialization. NewRowFromBuilder makes the base table create typed rows, which
' is why the casts in the add, find and indexer members succeed. Base row events are passed on as
' typed events after the base handlers run. GetTypedTableSchema gives XML serialization a wrapper
' schema and adds the DataSet schema to the caller's set only once.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class Lod_MainDataTable
            Inherits Global.System.Data.TypedTableBase(Of Lod_MainRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting, after the base DataTable has run its own RowDeleting
            ''' handlers, while the row still holds its values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event Lod_MainRowDeleting As Lod_MainRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the base RowDeleted handlers have run; the row is
            ''' already marked deleted by then, so reading current values from it fails.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event Lod_MainRowDeleted As Lod_MainRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row made by NewLod_MainRow or NewRow on this table; a row already in any
            ''' table is rejected by the DataRowCollection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLod_MainRow(ByVal row As Lod_MainRow)
                ' Column rules are checked here: a null in a required column, or an AccPolicyNo
                ' and ProductCode pair already present, throws and the row is not added.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call; the parameters follow the column order set in
            ''' InitClass, so reordering columns means reordering this list too.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLod_MainRow(ByVal AgentCode As String, ByVal CovenantCode As String, ByVal AccPolicyNo As String, ByVal ProductCode As String, ByVal ClientCode As String, ByVal PremiumMode As String, ByVal EffectiveDate As Date, ByVal RenewalCase As String, ByVal Status As String, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal qFundCode As String, ByVal SubProduct As String) As Lod_MainRow
                ' NewRow goes through NewRowFromBuilder, so the object really is a Lod_MainRow and
                ' the cast cannot fail.
                Dim rowLod_MainRow As Lod_MainRow = CType(Me.NewRow,Lod_MainRow)
                ' The array is matched to columns by position: index 0 goes to AgentCode and index
                ' 12 to SubProduct, thirteen values for thirteen columns.
                Dim columnValuesArray() As Object = New Object() {AgentCode, CovenantCode, AccPolicyNo, ProductCode, ClientCode, PremiumMode, EffectiveDate, RenewalCase, Status, KeyInBy, KeyInDate, qFundCode, SubProduct}
                ' Each value is checked against its column while being set, so a string over its
                ' MaxLength, such as a four-character Status where the limit is 3, throws here.
                rowLod_MainRow.ItemArray = columnValuesArray
                ' Key and null rules are enforced when the row joins the table; if this line
                ' throws, the row is built but never added.
                Me.Rows.Add(rowLod_MainRow)
                Return rowLod_MainRow
            End Function
            
            ''' <summary>
            ''' Looks up by the primary key made in InitClass; the values must come in key order,
            ''' AccPolicyNo first and then ProductCode.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByAccPolicyNoProductCode(ByVal AccPolicyNo As String, ByVal ProductCode As String) As Lod_MainRow
                ' Rows.Find returns Nothing when no row has this exact pair, so a lookup of policy
                ' "A1" with product "X" and one of "A1" with "Y" are separate keys.
                Return CType(Me.Rows.Find(New Object() {AccPolicyNo, ProductCode}),Lod_MainRow)
            End Function
            
            ''' <summary>
            ''' Copies the table schema without its rows and returns a table whose typed column
            ''' fields point at its own columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base clone makes the new table through CreateInstance and then rebuilds its
                ' columns from this table's schema.
                Dim cln As Lod_MainDataTable = CType(MyBase.Clone,Lod_MainDataTable)
                ' Without this rebinding, the clone's typed fields would not point at the columns
                ' the clone actually holds.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs a fresh empty table, as Clone does,
            ''' so copies keep the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New Lod_MainDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each typed column field to the column of the same name; a renamed column here
            ''' would leave its field as Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnAgentCode = MyBase.Columns("AgentCode")
                Me.columnCovenantCode = MyBase.Columns("CovenantCode")
                Me.columnAccPolicyNo = MyBase.Columns("AccPolicyNo")
                Me.columnProductCode = MyBase.Columns("ProductCode")
                Me.columnClientCode = MyBase.Columns("ClientCode")
                Me.columnPremiumMode = MyBase.Columns("PremiumMode")
                Me.columnEffectiveDate = MyBase.Columns("EffectiveDate")
                Me.columnRenewalCase = MyBase.Columns("RenewalCase")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnSubProduct = MyBase.Columns("SubProduct")
            End Sub
            
            ''' <summary>
            ''' Builds the column set, the key and the per-column rules once, when the table is
            ''' first made.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column maps to an XML element, so rows serialize as child elements rather
                ' than attributes.
                Me.columnAgentCode = New Global.System.Data.DataColumn("AgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentCode)
                Me.columnCovenantCode = New Global.System.Data.DataColumn("CovenantCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCovenantCode)
                Me.columnAccPolicyNo = New Global.System.Data.DataColumn("AccPolicyNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccPolicyNo)
                Me.columnProductCode = New Global.System.Data.DataColumn("ProductCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProductCode)
                Me.columnClientCode = New Global.System.Data.DataColumn("ClientCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClientCode)
                Me.columnPremiumMode = New Global.System.Data.DataColumn("PremiumMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPremiumMode)
                ' EffectiveDate is the only column not made required below, so it is the one
                ' column that may hold DBNull.
                Me.columnEffectiveDate = New Global.System.Data.DataColumn("EffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEffectiveDate)
                Me.columnRenewalCase = New Global.System.Data.DataColumn("RenewalCase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRenewalCase)
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnSubProduct = New Global.System.Data.DataColumn("SubProduct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubProduct)
                ' The final true makes this pair the primary key, which
                ' FindByAccPolicyNoProductCode depends on and which rejects a second row with the
                ' same policy and product.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAccPolicyNo, Me.columnProductCode}, true))
                ' Every column but EffectiveDate is marked non-nullable; a string MaxLength caps
                ' characters, for example 50 for AgentCode.
                Me.columnAgentCode.AllowDBNull = false
                Me.columnAgentCode.MaxLength = 50
                Me.columnCovenantCode.AllowDBNull = false
                Me.columnCovenantCode.MaxLength = 100
                Me.columnAccPolicyNo.AllowDBNull = false
                Me.columnAccPolicyNo.MaxLength = 200
                Me.columnProductCode.AllowDBNull = false
                Me.columnProductCode.MaxLength = 50
                Me.columnClientCode.AllowDBNull = false
                Me.columnClientCode.MaxLength = 50
                Me.columnPremiumMode.AllowDBNull = false
                Me.columnPremiumMode.MaxLength = 50
                Me.columnRenewalCase.AllowDBNull = false
                ' RenewalCase takes at most one character and Status at most three, so longer
                ' codes are refused when the value is set.
                Me.columnRenewalCase.MaxLength = 1
                Me.columnStatus.AllowDBNull = false
                Me.columnStatus.MaxLength = 3
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                ' KeyInDate is required but, as a date column, has no length limit.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnSubProduct.AllowDBNull = false
                Me.columnSubProduct.MaxLength = 200
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with this table's schema; fill its required columns
            ''' before passing it to AddLod_MainRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLod_MainRow() As Lod_MainRow
                Return CType(Me.NewRow,Lod_MainRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this for every new row, which is what makes each row in this
            ''' table a Lod_MainRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New Lod_MainRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type to expect when it creates rows for this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(Lod_MainRow)
            End Function
            
            ''' <summary>
            ''' Base handlers run first, then the typed event gets the same row and action, so both
            ''' kinds of listeners see one change in a fixed order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent Lod_MainRowChanged(Me, New Lod_MainRowChangeEvent(CType(e.Row,Lod_MainRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed; an exception thrown by a listener stops the
            ''' change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent Lod_MainRowChanging(Me, New Lod_MainRowChangeEvent(CType(e.Row,Lod_MainRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' The typed event carries the same DataRowAction as the base event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent Lod_MainRowDeleted(Me, New Lod_MainRowChangeEvent(CType(e.Row,Lod_MainRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' The base deleting handlers run before the typed deleting listeners.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent Lod_MainRowDeleting(Me, New Lod_MainRowChangeEvent(CType(e.Row,Lod_MainRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Removes the row from the table for good rather than marking it deleted, so no delete
            ''' is left pending for a later update.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLod_MainRow(ByVal row As Lod_MainRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Serves as the XML schema provider: returns a wrapper type for the table and makes
            ''' sure the DataSet schema is in the caller's schema set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The wrapper holds any XML Schema content followed by a diffgram, which is the
                ' form a DataTable serializes itself in.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new empty DataSet is made only to read its namespace and its serializable
                ' schema.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                ' The first wildcard takes inline schema content from the XML Schema namespace,
                ' zero or more times.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how an unbounded maxOccurs is given to XmlSchemaParticle.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one element from the diffgram namespace,
                ' with lax validation.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes tie the wrapper to this DataSet's namespace and to this table's
                ' type name.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "Lod_MainDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is added to xs only if no identical schema is already listed
                ' under its target namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both schemas are written to memory so they can be compared as bytes.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is written once; each schema already in xs is then
                        ' written to s2 in turn.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clearing s2 lets one stream be reused for every candidate without
                            ' leftover bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different length cannot match, so the byte comparison
                            ' runs only when lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the first differing
                                ' byte or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already present and nothing is added.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams even when the match above returns
                        ' early.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No identical schema was found, so the DataSet schema is registered before the
                ' wrapper type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _AgentComCategoryCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AgentComCategoryCalsavoRow)
            
            ''' <summary>
            ''' Column fields cached for the typed accessors; they are set when the columns are
            ''' built and rebound after deserialization.
            ''' </summary>
            Private columnqAgentComCategory As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            Private columnqAgencyCode As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Makes an empty table with the fixed name and builds its columns inside one
            ''' BeginInit/EndInit block.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_AgentComCategoryCalsavo"
                ' BeginInit puts off schema checks until EndInit, so columns and rules set by
                ' InitClass take effect together.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but no columns or rows; the
            ''' source table must belong to a DataSet, because its DataSet properties are read here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source overrides
                ' its DataSet; otherwise this table keeps following whatever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used by binary deserialization: the base restores the schema and rows from info,
            ''' then InitVars rebinds the typed fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentComCategoryColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentComCategory
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgencyCode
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count; Browsable(false) keeps it out of designer property grids.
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
            ''' Valid indexes run from 0 to Count minus 1; an index outside that range makes the
            ''' DataRowCollection throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentComCategoryCalsavoRow
                Get
                    Return CType(Me.Rows(index),_AgentComCategoryCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events mirror the base row events, with the row typed as
            ''' _AgentComCategoryCalsavoRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentComCategoryCalsavoRowChanging As _AgentComCategoryCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentComCategoryCalsavoRowChanged As _AgentComCategoryCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentComCategoryCalsavoRowDeleting As _AgentComCategoryCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentComCategoryCalsavoRowDeleted As _AgentComCategoryCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and belong to no table yet; otherwise
            ''' Rows.Add throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_AgentComCategoryCalsavoRow(ByVal row As _AgentComCategoryCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
