' Defines two typed DataTable classes nested in a typed DataSet, one holding transaction code rows
' and one holding investment type rows, each with fixed string and date columns and a
' single-column primary key. In each table, InitClass creates the columns and constraints, and
' InitVars points the typed column fields at columns already in the base collection. Rows are
' created through the NewRowFromBuilder override, so the casts to the typed row class in the
' accessors succeed. In the transaction table, the row event overrides call the base handler first
' and then raise a matching typed event. GetTypedTableSchema builds the XML schema type used when
' the table is serialized, adding the DataSet schema to the caller's set only when no
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Namespace RS_MatchingEngine
    
    Partial Public Class dsCALSAVOSystem
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOTransactionCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOTransactionCalsavoRow)
            
            ''' <summary>
            ''' Looks up each column by name in the base Columns collection and stores it in the
            ''' typed field, so the field reads work on a table whose columns were built elsewhere.
            ''' The string indexer returns Nothing for a name it cannot find, so a missing column
            ''' leaves its field Nothing instead of throwing here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
            
            ''' <summary>
            ''' Creates the ten columns in a fixed order, and that order is the positional layout
            ''' any ItemArray assigned to these rows must follow. It then adds the key constraint
            ''' and the per-column limits, so every row added afterwards must satisfy them.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqProductType = New DataColumn("qProductType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnTrnDesc = New DataColumn("TrnDesc", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDesc)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnEPFTrnCode = New DataColumn("EPFTrnCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFTrnCode)
                Me.columnEPFTrnCodeRev = New DataColumn("EPFTrnCodeRev", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEPFTrnCodeRev)
                Me.columnRunNoPrefix = New DataColumn("RunNoPrefix", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRunNoPrefix)
                Me.columnEInvClassification = New DataColumn("EInvClassification", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEInvClassification)
                Me.columnTaxType = New DataColumn("TaxType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxType)
                ' The final True argument makes this unique constraint the table's primary key,
                ' which is what lets Rows.Find look rows up by qTrnCode.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqTrnCode}, true))
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.Unique = true
                ' String columns reject longer values when the row is written, so a qTrnCode of
                ' "ABC" (three characters) fails with an exception while "AB" is accepted.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnTrnDesc.AllowDBNull = false
                Me.columnTrnDesc.MaxLength = 30
                ' KeyInDate gets no MaxLength because that limit only applies to string columns;
                ' it is still required.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                Me.columnEPFTrnCode.AllowDBNull = false
                Me.columnEPFTrnCode.MaxLength = 5
                Me.columnEPFTrnCodeRev.AllowDBNull = false
                Me.columnEPFTrnCodeRev.MaxLength = 5
                Me.columnRunNoPrefix.AllowDBNull = false
                ' RunNoPrefix holds at most one character, so any longer prefix is refused at
                ' assignment.
                Me.columnRunNoPrefix.MaxLength = 1
                Me.columnEInvClassification.AllowDBNull = false
                Me.columnEInvClassification.MaxLength = 5
                Me.columnTaxType.AllowDBNull = false
                Me.columnTaxType.MaxLength = 10
            End Sub
            
            ''' <summary>
            ''' NewRow goes through the NewRowFromBuilder override, which is why the cast to the
            ''' typed row always succeeds; the row is detached and is not in the table until it is
            ''' added.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOTransactionCalsavoRow() As aaDORDAVIOTransactionCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOTransactionCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it materializes a row, for new rows and for
            ''' loaded data alike, so every row in the collection is of the typed class that the
            ''' casts elsewhere expect.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New aaDORDAVIOTransactionCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it when it needs the row
            ''' type, for example when building row arrays.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIOTransactionCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Calls the base handler first, so handlers of the untyped RowChanged event run before
            ''' handlers of the typed event; the row is cast and the action is passed through
            ''' unchanged.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent aaDORDAVIOTransactionCalsavoRowChanged(Me, New aaDORDAVIOTransactionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTransactionCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the change is committed; running the base handler first keeps the
            ''' untyped RowChanging subscribers ahead of the typed ones.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIOTransactionCalsavoRowChanging(Me, New aaDORDAVIOTransactionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTransactionCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' The typed event receives the same row and action as the untyped RowDeleted event,
            ''' after the base handler has run.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent aaDORDAVIOTransactionCalsavoRowDeleted(Me, New aaDORDAVIOTransactionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTransactionCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires before deletion with the row still readable, after the base RowDeleting
            ''' handler.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent aaDORDAVIOTransactionCalsavoRowDeleting(Me, New aaDORDAVIOTransactionCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTransactionCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection outright instead of leaving it in
            ''' the Deleted state, so it is not kept as a pending delete.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOTransactionCalsavoRow(ByVal row As aaDORDAVIOTransactionCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type returned for this table's XML schema. The type holds any
            ''' number of lax elements from the XML Schema namespace followed by at least one
            ''' diffgram element, plus fixed namespace and tableTypeName attributes. It also
            ''' registers the DataSet's schema in the given set unless an identical copy is already
            ''' present.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                ' A fresh DataSet instance is made only to read its Namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded maximum, so the schema wildcard may
                ' repeat any number of times, including zero because MinOccurs is 0.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 makes the diffgram element mandatory in the serialized table.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOTransactionCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema is compared against the set by its serialized bytes, because the set
                ' is keyed by namespace and several different schemas may share one.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the namespace is absent, no comparison is needed and execution falls
                ' through to add the schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1 and reused as the reference
                        ' for every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from a longer previous
                            ' candidate from trailing after the current one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first, so the byte loop only runs for
                            ' candidates that could match exactly.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the end of s1 or at the first differing byte. With two
                                ' 120-byte schemas that differ at the 40th byte, the loop exits
                                ' with Position 40, not 120, and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means every byte matched, so an
                                ' identical schema is already registered and the type is returned
                                ' without adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched byte for byte, so
                ' the DataSet schema is added once here.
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
            ''' Each column field is set either by InitClass when the table is first built or by
            ''' InitVars when the columns already exist, and the Column properties below simply
            ''' return these fields.
            ''' </summary>
            Private columnqInvType As Global.System.Data.DataColumn
            
            Private columnTypeInv As Global.System.Data.DataColumn
            
            Private columnCategory As Global.System.Data.DataColumn
            
            Private columnSubCategory As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Names the table and runs InitClass between BeginInit and EndInit, so the columns and
            ''' the primary key constraint are applied together when initialization ends.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOInvestmentTypeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but adds no columns and leaves
            ''' the column fields unset. CaseSensitive, Locale (compared by its culture name) and
            ''' Namespace are copied only when they differ from the source DataSet's, so otherwise
            ''' they keep following whichever DataSet the table joins. The source table must belong
            ''' to a DataSet, because table.DataSet is read without a check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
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
            ''' The base constructor restores the columns from the serialized data, so InitVars is
            ''' needed afterwards to bind the typed fields to them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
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
            
            ''' <summary>
            ''' Mirrors Rows.Count and is hidden from property browsers.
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
            ''' The row is fetched by position and cast to the typed row; an out-of-range index
            ''' throws from the Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOInvestmentTypeCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOInvestmentTypeCalsavoRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOInvestmentTypeCalsavoRowChanging As aaDORDAVIOInvestmentTypeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOInvestmentTypeCalsavoRowChanged As aaDORDAVIOInvestmentTypeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOInvestmentTypeCalsavoRowDeleting As aaDORDAVIOInvestmentTypeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOInvestmentTypeCalsavoRowDeleted As aaDORDAVIOInvestmentTypeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a detached row created by this table; adding a row whose qInvType is Nothing or
            ''' already present fails under the primary key and leaves the table unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOInvestmentTypeCalsavoRow(ByVal row As aaDORDAVIOInvestmentTypeCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Packs the arguments into an array in the same order as the columns created in
            ''' InitClass, so qInvType lands at index 0 and KeyInBy at index 5. A value breaking a
            ''' MaxLength or the key raises an exception, and the row is not added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOInvestmentTypeCalsavoRow(ByVal qInvType As String, ByVal TypeInv As String, ByVal Category As String, ByVal SubCategory As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOInvestmentTypeCalsavoRow
                Dim aaDORDAVIOInvestmentTypeCalsavoRowVB As aaDORDAVIOInvestmentTypeCalsavoRow = CType(Me.NewRow,aaDORDAVIOInvestmentTypeCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qInvType, TypeInv, Category, SubCategory, KeyInDate, KeyInBy}
                aaDORDAVIOInvestmentTypeCalsavoRowVB.ItemArray = columnValuesArray
                Me.Rows.Add(aaDORDAVIOInvestmentTypeCalsavoRowVB)
                Return aaDORDAVIOInvestmentTypeCalsavoRowVB
            End Function
            
            ''' <summary>
            ''' Relies on the primary key set up in InitClass; Rows.Find returns Nothing when no row
            ''' has that qInvType, so the result must be checked before use.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqInvType(ByVal qInvType As String) As aaDORDAVIOInvestmentTypeCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qInvType}),aaDORDAVIOInvestmentTypeCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance obtained through
            ''' CreateInstance, and InitVars then points the clone's typed fields at the columns the
            ''' clone actually holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As aaDORDAVIOInvestmentTypeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOInvestmentTypeCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this when it needs a new table of the same type, such as during
            ''' Clone, so the copy keeps the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaDORDAVIOInvestmentTypeCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds the six typed fields by column name, following the same Nothing-on-missing
            ''' rule as the other table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqInvType = MyBase.Columns("qInvType")
                Me.columnTypeInv = MyBase.Columns("TypeInv")
                Me.columnCategory = MyBase.Columns("Category")
                Me.columnSubCategory = MyBase.Columns("SubCategory")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Builds the six columns in the order the typed Add overload assumes, then sets
            ''' qInvType as the primary key and applies the required-value and length rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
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
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqInvType}, true))
                Me.columnqInvType.AllowDBNull = false
                Me.columnqInvType.Unique = true
                ' qInvType is limited to ten characters, so an eleven-character code is refused
                ' when written.
                Me.columnqInvType.MaxLength = 10
                Me.columnTypeInv.AllowDBNull = false
                ' TypeInv, Category and SubCategory each allow up to 100 characters, so a
                ' 101-character value raises an exception on assignment.
                Me.columnTypeInv.MaxLength = 100
                Me.columnCategory.AllowDBNull = false
                Me.columnCategory.MaxLength = 100
                Me.columnSubCategory.AllowDBNull = false
                Me.columnSubCategory.MaxLength = 100
                ' Every column here disallows nulls, so a row cannot be added until all six values
                ' are set.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOInvestmentTypeCalsavoRow() As aaDORDAVIOInvestmentTypeCalsavoRow
                ' The returned row is detached until it is added with
                ' AddaaDORDAVIOInvestmentTypeCalsavoRow.
                Return CType(Me.NewRow,aaDORDAVIOInvestmentTypeCalsavoRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
