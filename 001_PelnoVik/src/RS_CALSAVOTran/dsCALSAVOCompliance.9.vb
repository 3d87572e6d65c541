' Defines two strongly typed DataTable classes for the dsCALSAVOCompliance DataSet. Each stores
' limit rows with maximum, minimum, threshold, value and denominator fields, two flags, a class
' number, a view code and who entered the row and when. The first class is keyed on the pair
' qFundGrpCode and LimitType; the second has the same columns, with qFundCode in place of
' qFundGrpCode. Rows are added in column order, found by key, and reported through typed change
' events raised after the base DataTable events. GetTypedTableSchema describes the table for XML
' serialization and adds the DataSet's schema to the set only when no byte-identical copy is
' already there.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOCompliance
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _Limit_FundGrpLimitTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of _Limit_FundGrpLimitTypeRow)
        
        ''' <summary>
        ''' Builds a complete row in one call, with the arguments taken in the same order that
        ''' InitClass adds the columns, and returns the row after it has joined the table. Rows.Add
        ''' enforces the table's rules, so a second row with the same qFundGrpCode and LimitType
        ''' pair fails with a constraint error. A qFundGrpCode of 16 characters breaks the
        ''' 15-character limit and is rejected while the values are being set. A string argument
        ''' passed as Nothing leaves a non-null column empty, which is also rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_Limit_FundGrpLimitTypeRow( _
                    ByVal qFundGrpCode As String,  _
                    ByVal LimitType As String,  _
                    ByVal Limit_MAX As Double,  _
                    ByVal Limit_MIN As Double,  _
                    ByVal ThresHold As Double,  _
                    ByVal ValueField As String,  _
                    ByVal Denominator As String,  _
                    ByVal DenoUDV As Double,  _
                    ByVal ActiveFlag As Boolean,  _
                    ByVal NonStandardFlag As Boolean,  _
                    ByVal LimitClass As Integer,  _
                    ByVal qEcoViewCode As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String) As _Limit_FundGrpLimitTypeRow
            ' NewRow goes through NewRowFromBuilder, so the new row is already a
            ' _Limit_FundGrpLimitTypeRow and the cast cannot fail.
            Dim row_Limit_FundGrpLimitTypeRow As _Limit_FundGrpLimitTypeRow = CType(Me.NewRow,_Limit_FundGrpLimitTypeRow)
            ' The array must list values in column-index order, because ItemArray assigns them by
            ' position and not by name.
            Dim columnValuesArray() As Object = New Object() {qFundGrpCode, LimitType, Limit_MAX, Limit_MIN, ThresHold, ValueField, Denominator, DenoUDV, ActiveFlag, NonStandardFlag, LimitClass, qEcoViewCode, KeyInDate, KeyInBy}
            ' Assigning ItemArray sets every column in one step, converting and checking each
            ' value against its column's type and length.
            row_Limit_FundGrpLimitTypeRow.ItemArray = columnValuesArray
            ' Adding attaches the row, checks the unique and non-null rules, and raises the
            ' RowChanging and RowChanged events with the Add action.
            Me.Rows.Add(row_Limit_FundGrpLimitTypeRow)
            Return row_Limit_FundGrpLimitTypeRow
        End Function
        
        ''' <summary>
        ''' Looks up a row through the primary key that InitClass defines on qFundGrpCode and
        ''' LimitType. The key values must be passed in that order, and the call returns Nothing
        ''' when no row matches. Whether text comparison is case-sensitive depends on the table's
        ''' CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundGrpCodeLimitType(ByVal qFundGrpCode As String, ByVal LimitType As String) As _Limit_FundGrpLimitTypeRow
            Return CType(Me.Rows.Find(New Object() {qFundGrpCode, LimitType}),_Limit_FundGrpLimitTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a new instance made by CreateInstance, but not
            ' the rows. InitVars then points this class's column fields at the clone's own
            ' columns, so the typed properties of the copy do not refer back to the source table.
            Dim cln As _Limit_FundGrpLimitTypeDataTable = CType(MyBase.Clone,_Limit_FundGrpLimitTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed class lets the base Clone and Copy methods produce a
            ' _Limit_FundGrpLimitTypeDataTable instead of a plain DataTable.
            Return New _Limit_FundGrpLimitTypeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundGrpCode = MyBase.Columns("qFundGrpCode")
            Me.columnLimitType = MyBase.Columns("LimitType")
            Me.columnLimit_MAX = MyBase.Columns("Limit_MAX")
            Me.columnLimit_MIN = MyBase.Columns("Limit_MIN")
            Me.columnThresHold = MyBase.Columns("ThresHold")
            Me.columnValueField = MyBase.Columns("ValueField")
            Me.columnDenominator = MyBase.Columns("Denominator")
            Me.columnDenoUDV = MyBase.Columns("DenoUDV")
            Me.columnActiveFlag = MyBase.Columns("ActiveFlag")
            Me.columnNonStandardFlag = MyBase.Columns("NonStandardFlag")
            Me.columnLimitClass = MyBase.Columns("LimitClass")
            Me.columnqEcoViewCode = MyBase.Columns("qEcoViewCode")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundGrpCode = New Global.System.Data.DataColumn("qFundGrpCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundGrpCode)
            Me.columnLimitType = New Global.System.Data.DataColumn("LimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitType)
            Me.columnLimit_MAX = New Global.System.Data.DataColumn("Limit_MAX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimit_MAX)
            Me.columnLimit_MIN = New Global.System.Data.DataColumn("Limit_MIN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimit_MIN)
            Me.columnThresHold = New Global.System.Data.DataColumn("ThresHold", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThresHold)
            Me.columnValueField = New Global.System.Data.DataColumn("ValueField", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueField)
            Me.columnDenominator = New Global.System.Data.DataColumn("Denominator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenominator)
            Me.columnDenoUDV = New Global.System.Data.DataColumn("DenoUDV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenoUDV)
            Me.columnActiveFlag = New Global.System.Data.DataColumn("ActiveFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActiveFlag)
            Me.columnNonStandardFlag = New Global.System.Data.DataColumn("NonStandardFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonStandardFlag)
            Me.columnLimitClass = New Global.System.Data.DataColumn("LimitClass", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitClass)
            Me.columnqEcoViewCode = New Global.System.Data.DataColumn("qEcoViewCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEcoViewCode)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True argument makes this unique constraint the table's primary key.
            ' FindByqFundGrpCodeLimitType relies on that key through Rows.Find, and the base class
            ' uses it to reject a duplicate pair.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundGrpCode, Me.columnLimitType}, true))
            Me.columnqFundGrpCode.AllowDBNull = false
            Me.columnqFundGrpCode.MaxLength = 15
            Me.columnLimitType.AllowDBNull = false
            Me.columnLimitType.MaxLength = 50
            Me.columnLimit_MAX.AllowDBNull = false
            Me.columnLimit_MIN.AllowDBNull = false
            Me.columnThresHold.AllowDBNull = false
            Me.columnValueField.AllowDBNull = false
            Me.columnValueField.MaxLength = 50
            Me.columnDenominator.AllowDBNull = false
            Me.columnDenominator.MaxLength = 50
            Me.columnActiveFlag.AllowDBNull = false
            Me.columnNonStandardFlag.AllowDBNull = false
            Me.columnLimitClass.AllowDBNull = false
            Me.columnqEcoViewCode.AllowDBNull = false
            Me.columnqEcoViewCode.MaxLength = 15
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_Limit_FundGrpLimitTypeRow() As _Limit_FundGrpLimitTypeRow
            ' The row is detached and not yet in Rows, and its non-null columns are still empty.
            ' They must all be filled before Rows.Add accepts the row.
            Return CType(Me.NewRow,_Limit_FundGrpLimitTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the base class whenever it needs a new row, so every row in this table is
            ' the typed row class.
            Return New _Limit_FundGrpLimitTypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base DataTable, which uses it when it creates
            ' typed row arrays.
            Return GetType(_Limit_FundGrpLimitTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so handlers of the plain DataTable RowChanged event run
            ' before handlers of the typed event. The event-args object is only built when the
            ' typed event has a subscriber.
            MyBase.OnRowChanged(e)
            If (Not (Me._Limit_FundGrpLimitTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent _Limit_FundGrpLimitTypeRowChanged(Me, New _Limit_FundGrpLimitTypeRowChangeEvent(CType(e.Row,_Limit_FundGrpLimitTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs the base RowChanging handling first, then passes the same row and action to
            ' typed subscribers before the change is committed.
            MyBase.OnRowChanging(e)
            If (Not (Me._Limit_FundGrpLimitTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent _Limit_FundGrpLimitTypeRowChanging(Me, New _Limit_FundGrpLimitTypeRowChangeEvent(CType(e.Row,_Limit_FundGrpLimitTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' When this event is raised, the row is already in the Deleted state. Handlers can
            ' only read its values through the Original row version; reading the current values
            ' throws.
            MyBase.OnRowDeleted(e)
            If (Not (Me._Limit_FundGrpLimitTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent _Limit_FundGrpLimitTypeRowDeleted(Me, New _Limit_FundGrpLimitTypeRowChangeEvent(CType(e.Row,_Limit_FundGrpLimitTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the delete takes effect, so typed handlers can still read the row's
            ' current values here.
            MyBase.OnRowDeleting(e)
            If (Not (Me._Limit_FundGrpLimitTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent _Limit_FundGrpLimitTypeRowDeleting(Me, New _Limit_FundGrpLimitTypeRowChangeEvent(CType(e.Row,_Limit_FundGrpLimitTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_Limit_FundGrpLimitTypeRow(ByVal row As _Limit_FundGrpLimitTypeRow)
            ' Rows.Remove takes the row out of the table at once, instead of marking it Deleted.
            ' An adapter later sees no delete for it, and passing a row that is not in this table
            ' throws.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is made only to read its Namespace and its serializable
            ' schema; no data is loaded into it.
            Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs, so any number
            ' of XSD-namespace elements may appear, including none.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' With a minimum of one and the default maximum, exactly one element from the diffgram
            ' namespace is required after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace value is taken from the DataSet instance, so this type and the
            ' added schema always name the same namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_Limit_FundGrpLimitTypeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema is produced once here and reused, both for the comparison and for
            ' adding to the set.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When no schema in the set shares the target namespace, there is nothing to compare,
            ' and control goes straight to adding the DataSet schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1, and s1 is then read back against
                    ' each candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes from an earlier, longer
                        ' candidate from mixing into the next comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A difference in length is taken as a mismatch without reading any bytes;
                        ' only same-length streams are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are advanced one byte at a time while the bytes read
                            ' are equal. The loop stops at the first unequal pair or when s1
                            ' reaches its end.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as an identical schema. The type
                            ' is returned without adding anything, so the set does not receive the
                            ' same schema twice.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path out of the Try,
                    ' including the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is new to the set, or when no candidate under it matched,
            ' so the DataSet schema is added before returning.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _Limit_FundLimitTypeDataTable
        Inherits Global.System.Data.TypedTableBase(Of _Limit_FundLimitTypeRow)
        
        ''' <summary>
        ''' Creates an empty table named _Limit_FundLimitType and builds its columns through
        ''' InitClass. The BeginInit and EndInit calls place that setup inside an initialization
        ''' block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_Limit_FundLimitType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table, not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are set only where the source differs from its
        ''' DataSet, so in all other cases those settings keep following the DataSet. The source
        ''' table must belong to a DataSet, because table.DataSet is read without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor rebuilds the columns from the serialized data; InitVars then
            ' binds this class's column fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Like the properties that follow, this returns the stored DataColumn object, for use in
        ''' sorting, filtering expressions or binding without spelling out the column name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Limit_MAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimit_MAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Limit_MINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimit_MIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ThresHoldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThresHold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValueFieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValueField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DenominatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenominator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DenoUDVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenoUDV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActiveFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActiveFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NonStandardFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNonStandardFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LimitClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimitClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEcoViewCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEcoViewCode
            End Get
        End Property
        
        ''' <summary>
        ''' The KeyInDate column holds a Date value.
        ''' </summary>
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
        ''' Gives the same value as Rows.Count. The Browsable(False) setting hides it from designer
        ''' property grids.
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
        ''' Casts the row at a zero-based position to the typed row class. An index outside the
        ''' range 0 to Count-1 throws, as with the underlying Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_FundLimitTypeRow
            Get
                Return CType(Me.Rows(index),_Limit_FundLimitTypeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events. Changing is raised before a change is
        ''' committed, and Changed afterwards.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_FundLimitTypeRowChanging As _Limit_FundLimitTypeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_FundLimitTypeRowChanged As _Limit_FundLimitTypeRowChangeEventHandler
        
        ''' <summary>
        ''' Deleting fires while the row's current values can still be read, before the row enters
        ''' the Deleted state.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _Limit_FundLimitTypeRowDeleting As _Limit_FundLimitTypeRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
