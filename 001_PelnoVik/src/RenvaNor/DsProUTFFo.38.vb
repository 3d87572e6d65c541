' Declares part of a typed DataSet: one table class that builds a fixed ten-column schema with
' non-null and length rules, creates its own typed rows and re-raises row events as typed events,
' plus three row classes that expose their tables' columns as typed properties. Each row class
' caches its owning table when it is built and reads and writes every value through that table's
' column objects, so a row works only inside a table of the matching class. Null handling differs
' by column: some getters turn a failed cast of DBNull into a StrongTypingException and come with
' Is...Null and Set...Null helpers, while the others cast directly. The table's schema method adds
' the DataSet's XML schema to a caller's schema set only when no byte-identical schema with the
' same target namespace is already there.
Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoUTFLoaddataorderDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoUTFLoaddataorderRow)
        
        ''' <summary>
        ''' Produces a structural copy that is still a FoUTFLoaddataorderDataTable, because the base
        ''' copy builds its new instance through the CreateInstance override below. The cast on the
        ''' next line depends on that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FoUTFLoaddataorderDataTable = CType(MyBase.Clone,FoUTFLoaddataorderDataTable)
            ' The base copy knows nothing of this class's column fields, so they are rebound by
            ' name here. Without this step the clone's typed column fields would not refer to the
            ' clone's own columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Called by the base class whenever it needs an empty table of the same kind, as in
            ' Clone. Returning the derived type keeps copies typed.
            Return New FoUTFLoaddataorderDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by looking its name up in the current Columns collection. A
        ''' name lookup that finds nothing yields Nothing, so renaming a column in InitClass without
        ''' changing the matching string here leaves that field empty and breaks every accessor that
        ''' uses it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The lookup is by name, not position, so the strings must match InitClass exactly
            ' while column order does not matter here.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnNetInvAmt = MyBase.Columns("NetInvAmt")
            Me.columnTranUnit = MyBase.Columns("TranUnit")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnCPName = MyBase.Columns("CPName")
            Me.columnTrnDesc = MyBase.Columns("TrnDesc")
        End Sub
        
        ''' <summary>
        ''' Builds the schema from scratch: ten columns are created, added, and then constrained.
        ''' The order of the Add calls fixes column ordinals, so qFundCode is ordinal 0, NetInvAmt
        ''' is 2 and TrnDesc is 9. Any code that reads rows by position depends on this order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            ' NetInvAmt and TranUnit are the only Decimal columns. Every other column holds
            ' String.
            Me.columnNetInvAmt = New Global.System.Data.DataColumn("NetInvAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetInvAmt)
            Me.columnTranUnit = New Global.System.Data.DataColumn("TranUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranUnit)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnCPName = New Global.System.Data.DataColumn("CPName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPName)
            Me.columnTrnDesc = New Global.System.Data.DataColumn("TrnDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrnDesc)
            ' Every column rejects DBNull. A new row starts with DBNull in each column that has
            ' not been set, so adding a row that leaves TrnDesc unset, for example, fails with a
            ' NoNullAllowedException.
            Me.columnqFundCode.AllowDBNull = false
            ' Only the String columns get MaxLength limits, and a longer string is rejected when
            ' it is assigned. With qTrnCode limited to 2 characters, 'AB' is accepted and 'ABC'
            ' throws.
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundName.AllowDBNull = false
            Me.columnFundName.MaxLength = 350
            ' The Decimal columns get no length limit, only the non-null rule.
            Me.columnNetInvAmt.AllowDBNull = false
            Me.columnTranUnit.AllowDBNull = false
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnStockName.AllowDBNull = false
            Me.columnStockName.MaxLength = 200
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnCPName.AllowDBNull = false
            Me.columnCPName.MaxLength = 150
            Me.columnTrnDesc.AllowDBNull = false
            Me.columnTrnDesc.MaxLength = 30
            ' These entries store the class, property, variable and event names tied to this table
            ' as metadata. They do not affect validation or data. The user table name is
            ' capitalised differently from the property name.
            Me.ExtendedProperties.Add("Generator_RowClassName", "FoUTFLoaddataorderRow")
            Me.ExtendedProperties.Add("Generator_RowEvArgName", "FoUTFLoaddataorderRowChangeEvent")
            Me.ExtendedProperties.Add("Generator_RowEvHandlerName", "FoUTFLoaddataorderRowChangeEventHandler")
            Me.ExtendedProperties.Add("Generator_TableClassName", "FoUTFLoaddataorderDataTable")
            Me.ExtendedProperties.Add("Generator_TablePropName", "FoUTFLoaddataorder")
            Me.ExtendedProperties.Add("Generator_TableVarName", "tableFoUTFLoaddataorder")
            Me.ExtendedProperties.Add("Generator_UserTableName", "FoUTFLoadDataOrder")
        End Sub
        
        ''' <summary>
        ''' Creates a detached row with this table's schema. NewRow goes through NewRowFromBuilder,
        ''' which returns a FoUTFLoaddataorderRow, so the cast holds. The row is not in Rows until
        ''' it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFoUTFLoaddataorderRow() As FoUTFLoaddataorderRow
            Return CType(Me.NewRow,FoUTFLoaddataorderRow)
        End Function
        
        ''' <summary>
        ''' The base class uses this hook for the rows it creates, so rows in this table are
        ''' FoUTFLoaddataorderRow instances. The typed casts in the event overrides below rely on
        ''' that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoUTFLoaddataorderRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row class to the base table so that arrays of rows it builds use the typed
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoUTFLoaddataorderRow)
        End Function
        
        ''' <summary>
        ''' Each of the four row-event overrides first lets the base raise its untyped event. It
        ''' then raises the typed event with the same row, cast to FoUTFLoaddataorderRow, and the
        ''' same action. Handlers of the untyped event therefore always run before typed handlers
        ''' for the same change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FoUTFLoaddataorderRowChanged(Me, New FoUTFLoaddataorderRowChangeEvent(CType(e.Row,FoUTFLoaddataorderRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the change is applied to the row, after the untyped RowChanging has
        ''' already run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FoUTFLoaddataorderRowChanging(Me, New FoUTFLoaddataorderRowChangeEvent(CType(e.Row,FoUTFLoaddataorderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FoUTFLoaddataorderRowDeleted(Me, New FoUTFLoaddataorderRowChangeEvent(CType(e.Row,FoUTFLoaddataorderRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Deleting is raised before the row is marked deleted and Deleted after it, each one
        ''' following its base event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FoUTFLoaddataorderRowDeleting(Me, New FoUTFLoaddataorderRowChangeEvent(CType(e.Row,FoUTFLoaddataorderRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection outright, unlike row.Delete, which only marks it
        ''' Deleted. The table keeps no record of the row for a later update pass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFoUTFLoaddataorderRow(ByVal row As FoUTFLoaddataorderRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Describes the table as an XML schema complex type for serialization. The type is a
        ''' sequence of optional, unbounded elements from the XML Schema namespace, followed by a
        ''' diffgram element, both validated laxly, plus fixed attributes naming the DataSet
        ''' namespace and this table class. It also makes sure the caller's schema set holds the
        ''' DataSet's own schema, adding it only when no equal copy exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' The method is Shared, so it takes the namespace and serializable schema from a new
            ' DataSet rather than from any existing table.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 and MaxOccurs Decimal.MaxValue make the first wildcard optional and
            ' unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram wildcard needs at least one occurrence. Because MaxOccurs keeps its
            ' default, it also allows at most one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' These fixed attribute values let a reader check that the XML belongs to this DataSet
            ' namespace and this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FoUTFLoaddataorderDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' When the set holds no schema with this target namespace, the comparison is skipped
            ' and the schema is added directly below.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate schema is serialized once into s1. Each existing schema with
                    ' the same target namespace is then serialized into s2 for a byte comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each write so that bytes left over from a longer
                        ' earlier schema cannot remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only schemas with equal serialized length can match. For equal lengths,
                        ' both streams are rewound before comparing.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together and stops at the first differing byte
                            ' or at the end of s1. Example: for two 5-byte streams that differ at
                            ' the fourth byte, ReadByte has already moved both streams past it, so
                            ' the loop stops with s1.Position at 4. The check below then fails and
                            ' the next schema is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already in the set. Returning here skips the Add below and
                            ' keeps a duplicate out.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed however the block exits, including through the early
                    ' Return.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found, either because the namespace was absent
            ' or because every schema with that namespace differed. In the second case the set
            ' ends up with more than one schema for that namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pFoUTFSwitchTrnRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cast once at construction. Every property below reads its column
        ''' object from it, so the row must belong to a pFoUTFSwitchTrnDataTable or the
        ''' constructor's cast fails.
        ''' </summary>
        Private tablepFoUTFSwitchTrn As pFoUTFSwitchTrnDataTable
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can construct a row, and it needs a
        ''' DataRowBuilder to do so. The table reference is taken after the base constructor has
        ''' attached the row to its table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepFoUTFSwitchTrn = CType(Me.Table,pFoUTFSwitchTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFTrnID() As String
            Get
                ' Reads through the column object rather than a name or ordinal. The direct cast
                ' means a DBNull value in this column surfaces as an InvalidCastException rather
                ' than a StrongTypingException.
                Return CType(Me(Me.tablepFoUTFSwitchTrn.qUTFTrnIDColumn),String)
            End Get
            Set
                ' Assignment goes through the base indexer, so whatever rules the column defines
                ' are checked there and the table's row-change events fire.
                Me(Me.tablepFoUTFSwitchTrn.qUTFTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFOrderID() As String
            Get
                Return CType(Me(Me.tablepFoUTFSwitchTrn.qUTFOrderIDColumn),String)
            End Get
            Set
                Me(Me.tablepFoUTFSwitchTrn.qUTFOrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tablepFoUTFSwitchTrn.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablepFoUTFSwitchTrn.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepFoUTFSwitchTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepFoUTFSwitchTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepFoUTFSwitchTrn.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepFoUTFSwitchTrn.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tablepFoUTFSwitchTrn.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablepFoUTFSwitchTrn.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                ' Date columns are cast to Date. A DBNull value fails the cast in the same way as
                ' in the unguarded string getters.
                Return CType(Me(Me.tablepFoUTFSwitchTrn.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tablepFoUTFSwitchTrn.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tablepFoUTFSwitchTrn.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepFoUTFSwitchTrn.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Return CType(Me(Me.tablepFoUTFSwitchTrn.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tablepFoUTFSwitchTrn.SettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranUnit() As Decimal
            Get
                Return CType(Me(Me.tablepFoUTFSwitchTrn.TranUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tablepFoUTFSwitchTrn.TranUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossProceed() As Decimal
            Get
                Return CType(Me(Me.tablepFoUTFSwitchTrn.GrossProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepFoUTFSwitchTrn.GrossProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontCharge() As Decimal
            Get
                Return CType(Me(Me.tablepFoUTFSwitchTrn.UpfrontChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepFoUTFSwitchTrn.UpfrontChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRate() As Double
            Get
                ' The rate columns are Double while the amount columns are Decimal. In Visual
                ' Basic, arithmetic that mixes a rate with an amount is done in Double unless one
                ' side is converted first.
                Return CType(Me(Me.tablepFoUTFSwitchTrn.UpfrontRateColumn),Double)
            End Get
            Set
                Me(Me.tablepFoUTFSwitchTrn.UpfrontRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceed() As Decimal
            Get
                Return CType(Me(Me.tablepFoUTFSwitchTrn.NetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepFoUTFSwitchTrn.NetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwitchFee() As Decimal
            Get
                Return CType(Me(Me.tablepFoUTFSwitchTrn.SwitchFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepFoUTFSwitchTrn.SwitchFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommAmt() As Decimal
            Get
                Return CType(Me(Me.tablepFoUTFSwitchTrn.BaseCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepFoUTFSwitchTrn.BaseCommAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommRate() As Double
            Get
                Return CType(Me(Me.tablepFoUTFSwitchTrn.BaseCommRateColumn),Double)
            End Get
            Set
                Me(Me.tablepFoUTFSwitchTrn.BaseCommRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                Return CType(Me(Me.tablepFoUTFSwitchTrn.ExchgRateSFColumn),Double)
            End Get
            Set
                Me(Me.tablepFoUTFSwitchTrn.ExchgRateSFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FullRedemption() As Boolean
            Get
                ' Boolean column. A DBNull value here fails the cast like the other unguarded
                ' getters.
                Return CType(Me(Me.tablepFoUTFSwitchTrn.FullRedemptionColumn),Boolean)
            End Get
            Set
                Me(Me.tablepFoUTFSwitchTrn.FullRedemptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tablepFoUTFSwitchTrn.RemarksColumn),String)
            End Get
            Set
                Me(Me.tablepFoUTFSwitchTrn.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Uploaded() As String
            Get
                Return CType(Me(Me.tablepFoUTFSwitchTrn.UploadedColumn),String)
            End Get
            Set
                Me(Me.tablepFoUTFSwitchTrn.UploadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatusDesc() As String
            Get
                ' StatusDesc is the only property of this row that guards its read. A DBNull value
                ' makes the cast throw InvalidCastException, which is rethrown as a
                ' StrongTypingException with the original as its inner exception. Callers should
                ' test IsStatusDescNull first.
                Try 
                    Return CType(Me(Me.tablepFoUTFSwitchTrn.StatusDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatusDesc' in table 'pFoUTFSwitchTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepFoUTFSwitchTrn.StatusDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFGroupID() As String
            Get
                Return CType(Me(Me.tablepFoUTFSwitchTrn.qUTFGroupIDColumn),String)
            End Get
            Set
                Me(Me.tablepFoUTFSwitchTrn.qUTFGroupIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when StatusDesc holds DBNull. Checking this before reading the property avoids the
        ''' exception above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStatusDescNull() As Boolean
            Return Me.IsNull(Me.tablepFoUTFSwitchTrn.StatusDescColumn)
        End Function
        
        ''' <summary>
        ''' Clears StatusDesc by storing DBNull. After this, IsStatusDescNull returns True and the
        ''' getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStatusDescNull()
            Me(Me.tablepFoUTFSwitchTrn.StatusDescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_UTFGetCurrentUnitnValueForRedeemptionRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, set once in the constructor and used by both properties and their null
        ''' helpers.
        ''' </summary>
        Private tablesp_UTFGetCurrentUnitnValueForRedeemption As sp_UTFGetCurrentUnitnValueForRedeemptionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails if the builder belongs to a table of a different class.
            Me.tablesp_UTFGetCurrentUnitnValueForRedeemption = CType(Me.Table,sp_UTFGetCurrentUnitnValueForRedeemptionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalUnits() As Decimal
            Get
                ' Both properties of this row guard their reads, turning a DBNull value into a
                ' StrongTypingException that names the column and the table. TotalUnits is Decimal
                ' while TotalValues is Double, so combining them needs a conversion.
                Try 
                    Return CType(Me(Me.tablesp_UTFGetCurrentUnitnValueForRedeemption.TotalUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalUnits' in table 'sp_UTFGetCurrentUnitnValueForRed"& _ 
                            "eemption' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_UTFGetCurrentUnitnValueForRedeemption.TotalUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalValues() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesp_UTFGetCurrentUnitnValueForRedeemption.TotalValuesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalValues' in table 'sp_UTFGetCurrentUnitnValueForRed"& _ 
                            "eemption' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_UTFGetCurrentUnitnValueForRedeemption.TotalValuesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Test this before reading TotalUnits. SetTotalUnitsNull stores DBNull, after which this
        ''' returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalUnitsNull() As Boolean
            Return Me.IsNull(Me.tablesp_UTFGetCurrentUnitnValueForRedeemption.TotalUnitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalUnitsNull()
            Me(Me.tablesp_UTFGetCurrentUnitnValueForRedeemption.TotalUnitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading TotalValues. SetTotalValuesNull stores DBNull, after which this
        ''' returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalValuesNull() As Boolean
            Return Me.IsNull(Me.tablesp_UTFGetCurrentUnitnValueForRedeemption.TotalValuesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalValuesNull()
            Me(Me.tablesp_UTFGetCurrentUnitnValueForRedeemption.TotalValuesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pGetUTFSetDateRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, set in the constructor. This row class declares no column properties
        ''' of its own here, only the constructor that sets this field.
        ''' </summary>
        Private tablepGetUTFSetDate As pGetUTFSetDateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepGetUTFSetDate = CType(Me.Table,pGetUTFSetDateDataTable)
        End Sub
        
    End Class
    
End Class
End Namespace
