' Holds the typed table classes of the DsProGenFo DataSet: the XML schema provider for
' SELDALIX_MstClntPrd2, the full FENNODEX_AIMS_CorpAction table with six typed columns, and the
' start of SELDALIX_MstJointAcct. Constructors build the columns through InitClass. After a clone
' or deserialization, InitVars binds the cached column fields again by name. The row-event
' overrides run the base handler first and then raise a typed event that carries the typed row.
' GetTypedTableSchema describes each table as a DataSet fragment and adds the DataSet schema to
' the caller's XmlSchemaSet only when no schema with the same written bytes is already there.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class SELDALIX_MstClntPrd2DataTable
        Inherits TypedTableBase(Of SELDALIX_MstClntPrd2Row)
        
        ''' <summary>
        ''' Builds the complex type that XML serialization uses for this table. It is a sequence of
        ''' any number of XSD elements, then one diffgram element, plus fixed namespace and
        ''' tableTypeName attributes. It also registers the DataSet schema in xs, unless a schema
        ''' that writes to the same bytes is found under the same target namespace. The same type
        ''' object is returned either way.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A new DsProGenFo is created only to read its Namespace and its serializable schema;
            ' it is not kept.
            Dim ds As DsProGenFo = New DsProGenFo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how System.Xml.Schema expresses maxOccurs="unbounded", so zero
            ' or more schema elements may precede the diffgram.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element
            ' after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixing the attribute to the DataSet namespace ties this table type to the schema
            ' that is added to xs below.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SELDALIX_MstClntPrd2DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only when xs already holds schemas for this target namespace;
            ' otherwise control goes straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The DataSet schema is written once into s1 and then compared against each
                    ' candidate that is written into s2.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' s2 is reused for every candidate. Truncating it first keeps a shorter
                        ' schema from carrying over bytes left by an earlier, longer one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first so the byte loop runs only for same-size
                        ' schemas; a 1200-byte candidate against a 1190-byte DataSet schema is
                        ' skipped at once.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test. The loop stops at the first
                            ' unequal pair or when s1 reaches its end, and the empty body is
                            ' intended.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a match, and the method returns
                            ' without calling xs.Add, so the set keeps its existing schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams whether the loop returns early,
                    ' finishes, or an exception escapes Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent from xs or when no candidate matched; the
            ' DataSet schema is then added to the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class FENNODEX_AIMS_CorpActionDataTable
        Inherits TypedTableBase(Of FENNODEX_AIMS_CorpActionRow)
        
        ''' <summary>
        ''' Each column field caches a DataColumn reference. InitClass sets these for a new table,
        ''' and InitVars sets them again after Clone or deserialization.
        ''' </summary>
        Private columnTradeDate As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnPayDate As DataColumn
        
        Private columnUnitFaceValue As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnTranPrice As DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FENNODEX_AIMS_CorpAction"
            ' BeginInit and EndInit bracket the column setup so that the table treats it as
            ' initialization.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' DataSet's value; otherwise this table keeps its own default.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PayDateColumn() As DataColumn
            Get
                Return Me.columnPayDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranPriceColumn() As DataColumn
            Get
                Return Me.columnTranPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FENNODEX_AIMS_CorpActionRow
            Get
                Return CType(Me.Rows(index),FENNODEX_AIMS_CorpActionRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FENNODEX_AIMS_CorpActionRowChanging As FENNODEX_AIMS_CorpActionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FENNODEX_AIMS_CorpActionRowChanged As FENNODEX_AIMS_CorpActionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FENNODEX_AIMS_CorpActionRowDeleting As FENNODEX_AIMS_CorpActionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FENNODEX_AIMS_CorpActionRowDeleted As FENNODEX_AIMS_CorpActionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFENNODEX_AIMS_CorpActionRow(ByVal row As FENNODEX_AIMS_CorpActionRow)
            ' The row must come from NewFENNODEX_AIMS_CorpActionRow on this table. The non-null
            ' and length rules are checked when it is added.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddFENNODEX_AIMS_CorpActionRow(ByVal TradeDate As Date, ByVal qStockCode As String, ByVal PayDate As Date, ByVal UnitFaceValue As Decimal, ByVal qFundCode As String, ByVal TranPrice As Double) As FENNODEX_AIMS_CorpActionRow
            Dim rowFENNODEX_AIMS_CorpActionRow As FENNODEX_AIMS_CorpActionRow = CType(Me.NewRow,FENNODEX_AIMS_CorpActionRow)
            Dim columnValuesArray() As Object = New Object() {TradeDate, qStockCode, PayDate, UnitFaceValue, qFundCode, TranPrice}
            ' ItemArray sets all six columns at once. The array length and value types must match
            ' the columns, or the assignment throws before the row is added.
            rowFENNODEX_AIMS_CorpActionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFENNODEX_AIMS_CorpActionRow)
            Return rowFENNODEX_AIMS_CorpActionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds the copy through CreateInstance. InitVars then points the
            ' cached fields, by name, at the clone's own columns rather than at the ones created
            ' by the clone's constructor.
            Dim cln As FENNODEX_AIMS_CorpActionDataTable = CType(MyBase.Clone,FENNODEX_AIMS_CorpActionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Returning this typed class makes base operations such as Clone produce a
            ' FENNODEX_AIMS_CorpActionDataTable instead of a plain DataTable.
            Return New FENNODEX_AIMS_CorpActionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnPayDate = MyBase.Columns("PayDate")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnTranPrice = MyBase.Columns("TranPrice")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order TradeDate, qStockCode, PayDate, UnitFaceValue,
            ' qFundCode, TranPrice. The value array in AddFENNODEX_AIMS_CorpActionRow depends on
            ' this order.
            Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnPayDate = New DataColumn("PayDate", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDate)
            Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnTranPrice = New DataColumn("TranPrice", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPrice)
            ' The constraints are as follows: every column except qStockCode rejects DBNull,
            ' qStockCode is limited to 50 characters, and qFundCode is limited to 15.
            Me.columnTradeDate.AllowDBNull = false
            ' qStockCode may hold DBNull, but any value it does hold is limited to 50 characters.
            Me.columnqStockCode.MaxLength = 50
            Me.columnPayDate.AllowDBNull = false
            Me.columnUnitFaceValue.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnTranPrice.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFENNODEX_AIMS_CorpActionRow() As FENNODEX_AIMS_CorpActionRow
            Return CType(Me.NewRow,FENNODEX_AIMS_CorpActionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New FENNODEX_AIMS_CorpActionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FENNODEX_AIMS_CorpActionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first so that the untyped RowChanged subscribers see the
            ' change before the typed ones.
            MyBase.OnRowChanged(e)
            ' The event's backing delegate is tested so that no event argument is built when no
            ' handler is attached.
            If (Not (Me.FENNODEX_AIMS_CorpActionRowChangedEvent) Is Nothing) Then
                ' The typed argument wraps the same row and action that came in the base argument,
                ' for example DataRowAction.Add for a newly added row.
                RaiseEvent FENNODEX_AIMS_CorpActionRowChanged(Me, New FENNODEX_AIMS_CorpActionRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CorpActionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' The Changing, Deleting and Deleted overrides follow the same pattern: the base
            ' handler first, then the typed event only if a handler is attached.
            MyBase.OnRowChanging(e)
            If (Not (Me.FENNODEX_AIMS_CorpActionRowChangingEvent) Is Nothing) Then
                RaiseEvent FENNODEX_AIMS_CorpActionRowChanging(Me, New FENNODEX_AIMS_CorpActionRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CorpActionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FENNODEX_AIMS_CorpActionRowDeletedEvent) Is Nothing) Then
                RaiseEvent FENNODEX_AIMS_CorpActionRowDeleted(Me, New FENNODEX_AIMS_CorpActionRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CorpActionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FENNODEX_AIMS_CorpActionRowDeletingEvent) Is Nothing) Then
                RaiseEvent FENNODEX_AIMS_CorpActionRowDeleting(Me, New FENNODEX_AIMS_CorpActionRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CorpActionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFENNODEX_AIMS_CorpActionRow(ByVal row As FENNODEX_AIMS_CorpActionRow)
            ' Rows.Remove takes the row out of the collection instead of marking it Deleted, so
            ' the removal is not kept as a pending change.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As DsProGenFo = New DsProGenFo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' tableTypeName carries this class's name, which is what distinguishes this table's
            ' complex type from the other tables' types.
            attribute2.FixedValue = "FENNODEX_AIMS_CorpActionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    ' Every schema under the target namespace is compared, and the first one whose
                    ' written form matches ends the search early.
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' The end of s1 counts as a match, and the return skips xs.Add.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' If no candidate matched, or the namespace was new to xs, the DataSet schema is added
            ' here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SELDALIX_MstJointAcctDataTable
        Inherits TypedTableBase(Of SELDALIX_MstJointAcctRow)
        
        ''' <summary>
        ''' The ten fields below hold one cached DataColumn reference for each column of the
        ''' joint-account table.
        ''' </summary>
        Private columnjoint_client_code As DataColumn
        
        Private columnclient_code As DataColumn
        
        Private columnapprove_right As DataColumn
        
        Private columnpriority As DataColumn
        
        Private columncreated_by As DataColumn
        
        Private columncreated_at As DataColumn
        
        Private columncreated_ip As DataColumn
        
        Private columnupdated_by As DataColumn
        
        Private columnupdated_at As DataColumn
        
        Private columnupdated_ip As DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SELDALIX_MstJointAcct"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
End Namespace
