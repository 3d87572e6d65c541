' Defines two strongly typed tables of the DsProGenAc data set, each built on TypedTableBase over
' its own row class. For BoAAAACPoolPriceCalsavoDataTable, InitClass builds the columns and key.
' NewRow goes through NewRowFromBuilder, so each row it makes is the typed row class. The
' row-event overrides pass the base DataTable events on as typed events, and GetTypedTableSchema
' supplies the XML schema used when the table is serialized on its own. For
' pBoAAAACUnitPricingTrnSelectNAVNStrategyDataTable, the constructors, column fields, accessors,
' typed events and add-row methods appear here. Rows made by either table must be added to its
' Rows collection before constraints are checked against them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_AssetClassPricingService
    
    Partial Public Class DsProGenAc
        Inherits System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class BoAAAACPoolPriceCalsavoDataTable
            Inherits System.Data.TypedTableBase(Of BoAAAACPoolPriceCalsavoRow)
            
            ''' <summary>
            ''' Builds the table's 13 columns in a fixed order, then the key and the per-column
            ''' rules. A column's ordinal is its position in this sequence, so any code that fills a
            ''' row by position, such as assigning ItemArray, depends on this order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column serialize as a child XML element of the
                ' row rather than as an attribute.
                Me.columnqPoolID = New System.Data.DataColumn("qPoolID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPoolID)
                Me.columnValueDate = New System.Data.DataColumn("ValueDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                ' CashPool and Pool2 through Pool10 are Double columns, while qPoolID and
                ' ExtraPool hold strings and ValueDate holds a DateTime.
                Me.columnCashPool = New System.Data.DataColumn("CashPool", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashPool)
                Me.columnPool2 = New System.Data.DataColumn("Pool2", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool2)
                Me.columnPool3 = New System.Data.DataColumn("Pool3", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool3)
                Me.columnPool4 = New System.Data.DataColumn("Pool4", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool4)
                Me.columnPool5 = New System.Data.DataColumn("Pool5", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool5)
                Me.columnPool6 = New System.Data.DataColumn("Pool6", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool6)
                Me.columnPool7 = New System.Data.DataColumn("Pool7", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool7)
                Me.columnPool8 = New System.Data.DataColumn("Pool8", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool8)
                Me.columnPool9 = New System.Data.DataColumn("Pool9", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool9)
                Me.columnPool10 = New System.Data.DataColumn("Pool10", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool10)
                Me.columnExtraPool = New System.Data.DataColumn("ExtraPool", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtraPool)
                ' Composite unique key on qPoolID plus ValueDate, with the final True making it
                ' the primary key. Two rows may share a qPoolID if their ValueDate differs. A
                ' second row with the same qPoolID and the same ValueDate makes Rows.Add throw a
                ' ConstraintException while constraints are enforced.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqPoolID, Me.columnValueDate}, true))
                ' qPoolID may not be DBNull and holds at most 15 characters; assigning a longer
                ' string throws an ArgumentException when the value is set, not when the row is
                ' added.
                Me.columnqPoolID.AllowDBNull = false
                Me.columnqPoolID.MaxLength = 15
                Me.columnValueDate.AllowDBNull = false
                ' Every pool value is required. A Double column here has no default, so a new row
                ' starts with DBNull in each pool. Adding it without setting all ten throws
                ' NoNullAllowedException.
                Me.columnCashPool.AllowDBNull = false
                Me.columnPool2.AllowDBNull = false
                Me.columnPool3.AllowDBNull = false
                Me.columnPool4.AllowDBNull = false
                Me.columnPool5.AllowDBNull = false
                Me.columnPool6.AllowDBNull = false
                Me.columnPool7.AllowDBNull = false
                Me.columnPool8.AllowDBNull = false
                Me.columnPool9.AllowDBNull = false
                Me.columnPool10.AllowDBNull = false
                ' ExtraPool is also required and capped at 1000 characters; an empty string
                ' satisfies the null rule, but DBNull does not.
                Me.columnExtraPool.AllowDBNull = false
                Me.columnExtraPool.MaxLength = 1000
            End Sub
            
            ''' <summary>
            ''' NewRow builds the row through NewRowFromBuilder below, so the cast cannot fail. The
            ''' row is detached and comes back with the table's schema; the caller fills it and
            ''' passes it to Rows.Add, and only then are the key and null rules checked.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAACPoolPriceCalsavoRow() As BoAAAACPoolPriceCalsavoRow
                Return CType(Me.NewRow,BoAAAACPoolPriceCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs a row object, and this override
            ''' makes every row, including rows loaded from data or XML, an instance of
            ''' BoAAAACPoolPriceCalsavoRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New BoAAAACPoolPriceCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, so arrays of rows that the base
            ''' builds are typed to match the rows NewRowFromBuilder creates.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(BoAAAACPoolPriceCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so the untyped RowChanged event fires before the typed
            ''' one. The typed event then wraps the same row, cast to the row class, together with
            ''' the original action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent BoAAAACPoolPriceCalsavoRowChanged(Me, New BoAAAACPoolPriceCalsavoRowChangeEvent(CType(e.Row,BoAAAACPoolPriceCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Same forwarding as above for the Changing stage; the base handler runs before the
            ''' typed event is raised, with the row cast and the action passed through unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent BoAAAACPoolPriceCalsavoRowChanging(Me, New BoAAAACPoolPriceCalsavoRowChangeEvent(CType(e.Row,BoAAAACPoolPriceCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised after a row is deleted; base handler first, then the typed event carrying the
            ''' deleted row and its action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent BoAAAACPoolPriceCalsavoRowDeleted(Me, New BoAAAACPoolPriceCalsavoRowChangeEvent(CType(e.Row,BoAAAACPoolPriceCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a row is deleted; base handler first, then the typed event with the
            ''' row and action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent BoAAAACPoolPriceCalsavoRowDeleting(Me, New BoAAAACPoolPriceCalsavoRowChangeEvent(CType(e.Row,BoAAAACPoolPriceCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely rather than marking it
            ''' Deleted, so no pending delete is kept for a later update to the data source.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAACPoolPriceCalsavoRow(ByVal row As BoAAAACPoolPriceCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Gives the XML serializer the schema type for this table alone. The type holds a
            ''' sequence of any XML Schema content (zero or more) followed by one required diffgram
            ''' element, plus fixed attributes naming the data set's namespace and this table's
            ''' type. The data set's full schema is added to the set xs only if a byte-identical
            ''' schema for the same target namespace is not already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new data set instance is made only to read its Namespace and its serializable
                ' schema; none of its tables are used.
                Dim ds As DsProGenAc = New DsProGenAc()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' For a schema particle, Decimal.MaxValue in MaxOccurs stands for an unbounded
                ' count, so this any element may repeat without limit.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' MinOccurs of 1 means the diffgram content must appear exactly once after the
                ' optional schema content.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes use FixedValue, so a serialized table must carry exactly the
                ' data set's namespace and this table's type name.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoAAAACPoolPriceCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The same schema object is either found already present in xs below or added to
                ' xs at the end.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for this target namespace is a duplicate
                ' check needed; otherwise control goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The data set's schema is written once to s1; each candidate already in
                        ' xs is written to s2 and compared with it byte for byte.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) clears s2 before each candidate, so one stream is
                            ' reused and no bytes are left over from the previous schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot be identical, so the byte loop
                            ' runs only when the two lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance by one byte on each pass. The loop stops at
                                ' the end of s1 or just after the first mismatch. For example,
                                ' with both streams 500 bytes long and a first difference at byte
                                ' 120, the loop stops with Position at 121, not 500, and the next
                                ' candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already in xs; the type is returned without adding a
                                ' duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally closes both streams on every path, including the early Return
                        ' inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for this namespace or none matched byte for byte;
                ' the data set's schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pBoAAAACUnitPricingTrnSelectNAVNStrategyDataTable
            Inherits System.Data.TypedTableBase(Of pBoAAAACUnitPricingTrnSelectNAVNStrategyRow)
            
            ''' <summary>
            ''' Each column field backs the matching read-only Column property below. The names
            ''' pool6 to pool10 are lowercase as they stand, and their properties follow the same
            ''' casing.
            ''' </summary>
            Private columnuFundCode As System.Data.DataColumn
            
            Private columnGAV As System.Data.DataColumn
            
            Private columnValueDate As System.Data.DataColumn
            
            Private columnCashPool As System.Data.DataColumn
            
            Private columnPool2 As System.Data.DataColumn
            
            Private columnPool3 As System.Data.DataColumn
            
            Private columnPool4 As System.Data.DataColumn
            
            Private columnPool5 As System.Data.DataColumn
            
            Private columnpool6 As System.Data.DataColumn
            
            Private columnpool7 As System.Data.DataColumn
            
            Private columnpool8 As System.Data.DataColumn
            
            Private columnpool9 As System.Data.DataColumn
            
            Private columnpool10 As System.Data.DataColumn
            
            Private columnExtraPool As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass, so the column and constraint setup is
                ' applied as one step when EndInit runs.
                MyBase.New
                Me.TableName = "pBoAAAACUnitPricingTrnSelectNAVNStrategy"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                ' Builds an empty typed table from an existing untyped one, copying its name,
                ' prefix and minimum capacity but not its columns or rows. Case sensitivity,
                ' locale and namespace are copied only where the source differs from its DataSet,
                ' so values inherited from the data set stay inherited. The source table must
                ' belong to a DataSet; otherwise table.DataSet is Nothing and the first comparison
                ' throws.
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString culture names rather than as objects.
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
                ' This is the deserialization constructor. The base has already restored the table
                ' from the serialized data, so only InitVars runs here, not InitClass as in the
                ' public constructor.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property uFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnuFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GAVColumn() As System.Data.DataColumn
                Get
                    Return Me.columnGAV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashPoolColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCashPool
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Pool2Column() As System.Data.DataColumn
                Get
                    Return Me.columnPool2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Pool3Column() As System.Data.DataColumn
                Get
                    Return Me.columnPool3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Pool4Column() As System.Data.DataColumn
                Get
                    Return Me.columnPool4
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Pool5Column() As System.Data.DataColumn
                Get
                    Return Me.columnPool5
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property pool6Column() As System.Data.DataColumn
                Get
                    Return Me.columnpool6
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property pool7Column() As System.Data.DataColumn
                Get
                    Return Me.columnpool7
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property pool8Column() As System.Data.DataColumn
                Get
                    Return Me.columnpool8
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property pool9Column() As System.Data.DataColumn
                Get
                    Return Me.columnpool9
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property pool10Column() As System.Data.DataColumn
                Get
                    Return Me.columnpool10
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtraPoolColumn() As System.Data.DataColumn
                Get
                    Return Me.columnExtraPool
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count, including rows in the Deleted state; Browsable(False)
            ''' hides it from property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As pBoAAAACUnitPricingTrnSelectNAVNStrategyRow
                Get
                    ' The index is into Rows in its current order; an index outside zero to Count
                    ' minus one throws. The cast holds because rows are created through this
                    ' table's typed row class.
                    Return CType(Me.Rows(index),pBoAAAACUnitPricingTrnSelectNAVNStrategyRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events; handlers receive the row already
            ''' typed as pBoAAAACUnitPricingTrnSelectNAVNStrategyRow together with the change
            ''' action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAACUnitPricingTrnSelectNAVNStrategyRowChanging As pBoAAAACUnitPricingTrnSelectNAVNStrategyRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAACUnitPricingTrnSelectNAVNStrategyRowChanged As pBoAAAACUnitPricingTrnSelectNAVNStrategyRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAACUnitPricingTrnSelectNAVNStrategyRowDeleting As pBoAAAACUnitPricingTrnSelectNAVNStrategyRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAACUnitPricingTrnSelectNAVNStrategyRowDeleted As pBoAAAACUnitPricingTrnSelectNAVNStrategyRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpBoAAAACUnitPricingTrnSelectNAVNStrategyRow(ByVal row As pBoAAAACUnitPricingTrnSelectNAVNStrategyRow)
                ' Adds a row previously created by this table; Rows.Add throws if the row belongs
                ' to another table or is already in this one, and applies the table's constraints
                ' at this point.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpBoAAAACUnitPricingTrnSelectNAVNStrategyRow( _
                        ByVal uFundCode As String,  _
                        ByVal GAV As Decimal,  _
                        ByVal ValueDate As Date,  _
                        ByVal CashPool As Double,  _
                        ByVal Pool2 As Double,  _
                        ByVal Pool3 As Double,  _
                        ByVal Pool4 As Double,  _
                        ByVal Pool5 As Double,  _
                        ByVal pool6 As Double,  _
                        ByVal pool7 As Double,  _
                        ByVal pool8 As Double,  _
                        ByVal pool9 As Double,  _
                        ByVal pool10 As Double,  _
                        ByVal ExtraPool As String) As pBoAAAACUnitPricingTrnSelectNAVNStrategyRow
                ' Creates, fills and adds a row in one call, then returns it so the caller can
                ' keep working with the stored row. Any constraint or type failure surfaces from
                ' Rows.Add and leaves the row outside the table.
                Dim rowpBoAAAACUnitPricingTrnSelectNAVNStrategyRow As pBoAAAACUnitPricingTrnSelectNAVNStrategyRow = CType(Me.NewRow,pBoAAAACUnitPricingTrnSelectNAVNStrategyRow)
                ' ItemArray assigns values by position, so this array's order (uFundCode, GAV,
                ' ValueDate, the ten pools, ExtraPool, 14 in all) must match the column order. GAV
                ' is passed as Decimal while the pool values are Double.
                Dim columnValuesArray() As Object = New Object() {uFundCode, GAV, ValueDate, CashPool, Pool2, Pool3, Pool4, Pool5, pool6, pool7, pool8, pool9, pool10, ExtraPool}
                rowpBoAAAACUnitPricingTrnSelectNAVNStrategyRow.ItemArray = columnValuesArray
                ' Only at this step do null, length and key rules run against the filled values.
                Me.Rows.Add(rowpBoAAAACUnitPricingTrnSelectNAVNStrategyRow)
                Return rowpBoAAAACUnitPricingTrnSelectNAVNStrategyRow
            End Function
            
        End Class
        
    End Class
    
End Namespace
