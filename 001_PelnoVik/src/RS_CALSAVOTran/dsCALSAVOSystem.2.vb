' Defines the structure of two typed in-memory tables that belong to the dsCALSAVOSystem dataset.
' One is keyed by a two-character transaction code and the other by an investment-type code. Each
' table builds its columns and key in InitClass when it is constructed from scratch. InitVars
' rebinds the column fields by name when the columns already exist, so the two methods must use
' the same column names. Rows come from NewRow, which reaches NewRowFromBuilder, so every row is
' the typed row class that the casts expect. Row events are re-raised as typed events only when a
' handler is attached. GetTypedTableSchema supplies the XML schema type used to serialize the
' table and adds the dataset's schema to the caller's set at most once per matching copy.
Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOSystem
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOTransactionCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOTransactionCalsavoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Rebinds each column field to the column that already sits in Columns, looked up by
            ' name, without creating anything. A name here that does not match the one used in
            ' InitClass makes the lookup return Nothing, and every typed accessor that reads that
            ' field then fails.
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnTrnDesc = MyBase.Columns("TrnDesc")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnEPFTrnCode = MyBase.Columns("EPFTrnCode")
            Me.columnEPFTrnCodeRev = MyBase.Columns("EPFTrnCodeRev")
            Me.columnRunNoPrefix = MyBase.Columns("RunNoPrefix")
            Me.columnEInvClassification = MyBase.Columns("EInvClassification")
            Me.columnTaxType = MyBase.Columns("TaxType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, and that order fixes each value's position in a
            ' row's ItemArray.
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnTrnDesc = New Global.System.Data.DataColumn("TrnDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrnDesc)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnEPFTrnCode = New Global.System.Data.DataColumn("EPFTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPFTrnCode)
            Me.columnEPFTrnCodeRev = New Global.System.Data.DataColumn("EPFTrnCodeRev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPFTrnCodeRev)
            Me.columnRunNoPrefix = New Global.System.Data.DataColumn("RunNoPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunNoPrefix)
            Me.columnEInvClassification = New Global.System.Data.DataColumn("EInvClassification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEInvClassification)
            Me.columnTaxType = New Global.System.Data.DataColumn("TaxType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxType)
            ' The final True argument makes qTrnCode the table's primary key. This is what lets
            ' Rows.Find locate a row by its code, and it rejects a second row with the same code.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTrnCode}, true))
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.Unique = true
            ' With MaxLength 2, a three-character value such as "ABC" is rejected when it is
            ' assigned to the column.
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            Me.columnTrnDesc.AllowDBNull = false
            Me.columnTrnDesc.MaxLength = 30
            ' KeyInDate is a Date column, so it has a non-null rule but no length limit.
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnEPFTrnCode.AllowDBNull = false
            Me.columnEPFTrnCode.MaxLength = 5
            Me.columnEPFTrnCodeRev.AllowDBNull = false
            Me.columnEPFTrnCodeRev.MaxLength = 5
            Me.columnRunNoPrefix.AllowDBNull = false
            ' MaxLength 1 restricts RunNoPrefix to a single character.
            Me.columnRunNoPrefix.MaxLength = 1
            Me.columnEInvClassification.AllowDBNull = false
            Me.columnEInvClassification.MaxLength = 5
            Me.columnTaxType.AllowDBNull = false
            Me.columnTaxType.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOTransactionCalsavoRow() As aaDORDAVIOTransactionCalsavoRow
            ' The row is detached and belongs to no collection until it is added to Rows. The cast
            ' holds because NewRowFromBuilder always builds the typed row.
            Return CType(Me.NewRow,aaDORDAVIOTransactionCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is an aaDORDAVIOTransactionCalsavoRow. The CType casts in
            ' NewaaDORDAVIOTransactionCalsavoRow and in the event handlers depend on this.
            Return New aaDORDAVIOTransactionCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base table, so code that asks the table for its
            ' row type gets aaDORDAVIOTransactionCalsavoRow rather than plain DataRow.
            Return GetType(aaDORDAVIOTransactionCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so the untyped RowChanged event fires before the typed
            ' one. Checking the backing delegate for Nothing skips building the typed event
            ' arguments when nobody listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOTransactionCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOTransactionCalsavoRowChanged(Me, New aaDORDAVIOTransactionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTransactionCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as the changed handler, but this runs before the change is committed to
            ' the row.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOTransactionCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOTransactionCalsavoRowChanging(Me, New aaDORDAVIOTransactionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTransactionCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this runs the row is in the Deleted state, so a handler can read its
            ' values only through DataRowVersion.Original.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOTransactionCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOTransactionCalsavoRowDeleted(Me, New aaDORDAVIOTransactionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTransactionCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the row is marked deleted, so a handler can still read its current
            ' values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOTransactionCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOTransactionCalsavoRowDeleting(Me, New aaDORDAVIOTransactionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTransactionCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOTransactionCalsavoRow(ByVal row As aaDORDAVIOTransactionCalsavoRow)
            ' Rows.Remove takes the row out of the collection outright rather than marking it
            ' Deleted. A later update therefore has no deletion to send for it, unlike calling
            ' Delete on the row.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the schema type that XML serialization asks for through the provider
            ' attribute. It puts the dataset's schema into xs unless an identical-looking copy is
            ' already there.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is created only to read its namespace and its serializable
            ' schema.
            Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Allows any number of elements from the XML Schema namespace, processed laxly, so an
            ' inline schema can travel with the table data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Requires one element from the diffgram namespace; MaxOccurs keeps its default of 1.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' These two fixed attributes record the dataset namespace and the table class name, so
            ' a reader can tie the payload back to this typed table.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOTransactionCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds schemas for the same target namespace is a byte
            ' comparison needed; otherwise the schema is added directly at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1 and compared against each
                    ' candidate in turn.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate so that one stream can be reused for
                        ' every schema in the set.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot match, so the byte loop is skipped
                        ' for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per step until a compared pair differs
                            ' or s1 is exhausted. For a 5-byte pair whose bytes differ at index 2,
                            ' the loop stops with Position 3, the test below fails, and the next
                            ' candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' A matching schema is already in xs, so the type is returned
                                ' without adding a duplicate.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs when the early Return fires, so both memory
                    ' streams are closed on every exit path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no existing schema matched or the namespace was absent from xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOInvestmentTypeCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOInvestmentTypeCalsavoRow)
        
        ''' <summary>
        ''' Column fields are cached here, so the typed accessors avoid a lookup by name. They are
        ''' filled by InitClass for a new table, or by InitVars when the columns come from
        ''' elsewhere.
        ''' </summary>
        Private columnqInvType As Global.System.Data.DataColumn
        
        Private columnTypeInv As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnSubCategory As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' This fixed table name is how the table is identified within its dataset.
            Me.TableName = "aaDORDAVIOInvestmentTypeCalsavo"
            ' InitClass runs between BeginInit and EndInit, so setup is treated as one
            ' initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Copies naming and settings from an existing table but creates no columns. Fields
            ' stay Nothing until InitVars runs on this instance. The table argument must belong to
            ' a dataset, because its DataSet settings are read.
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its dataset's value. Otherwise this table keeps inheriting them from whatever
            ' dataset it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names rather than by object identity.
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
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then rebinds the cached fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqInvType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TypeInvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeInv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubCategory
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
                ' Rows.Count includes rows marked Deleted that have not yet been accepted, so this
                ' may exceed the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOInvestmentTypeCalsavoRow
            Get
                ' The index runs from 0 to Count - 1, and a value outside that range throws
                ' IndexOutOfRangeException.
                Return CType(Me.Rows(index),aaDORDAVIOInvestmentTypeCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, carrying aaDORDAVIOInvestmentTypeCalsavoRow
        ''' instead of DataRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOInvestmentTypeCalsavoRowChanging As aaDORDAVIOInvestmentTypeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOInvestmentTypeCalsavoRowChanged As aaDORDAVIOInvestmentTypeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOInvestmentTypeCalsavoRowDeleting As aaDORDAVIOInvestmentTypeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOInvestmentTypeCalsavoRowDeleted As aaDORDAVIOInvestmentTypeCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOInvestmentTypeCalsavoRow(ByVal row As aaDORDAVIOInvestmentTypeCalsavoRow)
            ' The row must be new and created by this table, for example through
            ' NewaaDORDAVIOInvestmentTypeCalsavoRow. A row that already belongs to a table throws
            ' ArgumentException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOInvestmentTypeCalsavoRow(ByVal qInvType As String, ByVal TypeInv As String, ByVal Category As String, ByVal SubCategory As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOInvestmentTypeCalsavoRow
            ' Creates a typed row first, then fills all values at once through ItemArray.
            Dim rowaaDORDAVIOInvestmentTypeCalsavoRow As aaDORDAVIOInvestmentTypeCalsavoRow = CType(Me.NewRow,aaDORDAVIOInvestmentTypeCalsavoRow)
            ' Array positions must follow the column order from InitClass. Swapping two string
            ' arguments would silently store each value in the other's column.
            Dim columnValuesArray() As Object = New Object() {qInvType, TypeInv, Category, SubCategory, KeyInDate, KeyInBy}
            rowaaDORDAVIOInvestmentTypeCalsavoRow.ItemArray = columnValuesArray
            ' Adding enforces the constraints. For example, a second row with qInvType "EQ" throws
            ' ConstraintException, and a TypeInv longer than 100 characters is rejected.
            Me.Rows.Add(rowaaDORDAVIOInvestmentTypeCalsavoRow)
            Return rowaaDORDAVIOInvestmentTypeCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqInvType(ByVal qInvType As String) As aaDORDAVIOInvestmentTypeCalsavoRow
            ' Looks the row up through the primary key from Constraint1 and returns Nothing when
            ' no row has that code. Whether matching is case-sensitive follows the table's
            ' CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {qInvType}),aaDORDAVIOInvestmentTypeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the structure but not the rows. InitVars then points the
            ' clone's cached fields at the clone's own columns; otherwise they would refer to this
            ' table's columns or be Nothing.
            Dim cln As aaDORDAVIOInvestmentTypeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOInvestmentTypeCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed class here is what makes the cast in Clone valid.
            Return New aaDORDAVIOInvestmentTypeCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Field-to-column rebinding by name. It must use the same names that InitClass gives
            ' the columns.
            Me.columnqInvType = MyBase.Columns("qInvType")
            Me.columnTypeInv = MyBase.Columns("TypeInv")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnSubCategory = MyBase.Columns("SubCategory")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The columns appear in the order the six-argument
            ' AddaaDORDAVIOInvestmentTypeCalsavoRow overload expects its values.
            Me.columnqInvType = New Global.System.Data.DataColumn("qInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInvType)
            Me.columnTypeInv = New Global.System.Data.DataColumn("TypeInv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeInv)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnSubCategory = New Global.System.Data.DataColumn("SubCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCategory)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' Marks qInvType as the primary key, which FindByqInvType depends on. Without it
            ' Rows.Find throws MissingPrimaryKeyException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqInvType}, true))
            Me.columnqInvType.AllowDBNull = false
            Me.columnqInvType.Unique = true
            ' The key allows up to 10 characters, while the three descriptive columns below allow
            ' up to 100.
            Me.columnqInvType.MaxLength = 10
            Me.columnTypeInv.AllowDBNull = false
            Me.columnTypeInv.MaxLength = 100
            Me.columnCategory.AllowDBNull = false
            Me.columnCategory.MaxLength = 100
            Me.columnSubCategory.AllowDBNull = false
            Me.columnSubCategory.MaxLength = 100
            Me.columnKeyInDate.AllowDBNull = false
            ' Every column is non-null, so a row added without a KeyInBy value fails the
            ' constraint check.
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOInvestmentTypeCalsavoRow() As aaDORDAVIOInvestmentTypeCalsavoRow
            ' Returns a detached typed row. It has to be passed to
            ' AddaaDORDAVIOInvestmentTypeCalsavoRow before Count, Find or the indexer can see it.
            Return CType(Me.NewRow,aaDORDAVIOInvestmentTypeCalsavoRow)
        End Function
        
    End Class
    
End Class
End Namespace
