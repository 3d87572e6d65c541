' Defines two typed ADO.NET tables of limit records; both have fourteen columns covering max/min
' limits, a threshold, value and denominator fields, flags, a class number and entry audit data.
' The first table's InitClass builds its columns, makes fund group code plus limit type a unique
' primary key, and sets null and length rules. It also turns each base row event into a typed
' event and hands out typed rows. GetTypedTableSchema gives XML serialization a schema type and
' registers the dataset schema once per schema set. The second table has the same layout keyed on
' qFundCode, with typed column accessors, an indexer, add, find-by-key, clone and copy
' constructors.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOCompliance
    
    Partial Public Class dsCALSAVOCompliance
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _Limit_FundGrpLimitTypeDataTable
            Inherits Global.System.Data.TypedTableBase(Of _Limit_FundGrpLimitTypeRow)
            
            ''' <summary>
            ''' Builds the columns in a fixed order, and that order is the positional order that
            ''' ItemArray-based row filling maps values onto. Each column is created with
            ''' MappingType.Element, so it is written as a child element rather than an attribute
            ''' when the table is written to XML.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' qFundGrpCode comes first because, together with LimitType, it forms the key
                ' declared further down.
                Me.columnqFundGrpCode = New Global.System.Data.DataColumn("qFundGrpCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundGrpCode)
                Me.columnLimitType = New Global.System.Data.DataColumn("LimitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLimitType)
                ' The limit bounds, threshold and DenoUDV are stored as Double, so callers passing
                ' Decimal or Integer values get them converted on assignment.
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
                ' The two Boolean flags are declared non-null below, so every row must carry an
                ' explicit True or False.
                Me.columnActiveFlag = New Global.System.Data.DataColumn("ActiveFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActiveFlag)
                Me.columnNonStandardFlag = New Global.System.Data.DataColumn("NonStandardFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNonStandardFlag)
                Me.columnLimitClass = New Global.System.Data.DataColumn("LimitClass", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLimitClass)
                Me.columnqEcoViewCode = New Global.System.Data.DataColumn("qEcoViewCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEcoViewCode)
                ' KeyInDate and KeyInBy hold entry audit data, and both must be filled for a row
                ' to be valid.
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True argument makes this unique constraint the table's primary key on
                ' (qFundGrpCode, LimitType), and Rows.Find relies on that key. For example, a
                ' second row ("G1", "Equity") raises a ConstraintException, while ("G1", "Bond")
                ' is accepted.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundGrpCode, Me.columnLimitType}, true))
                ' Every column except DenoUDV is set to reject DBNull, so DenoUDV is the only
                ' column that may be left empty.
                Me.columnqFundGrpCode.AllowDBNull = false
                ' String lengths are enforced by the table: a 16-character fund group code breaks
                ' this 15-character limit and is rejected with an exception.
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
            
            ''' <summary>
            ''' Returns a detached typed row that follows this table's schema. It is not part of
            ''' Rows until it is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_Limit_FundGrpLimitTypeRow() As _Limit_FundGrpLimitTypeRow
                Return CType(Me.NewRow,_Limit_FundGrpLimitTypeRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this, so every row the table makes is a typed row, which is why the
            ''' CType casts on rows in the event and lookup code succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New _Limit_FundGrpLimitTypeRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base TypedTableBase which row class this table holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_Limit_FundGrpLimitTypeRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first so the plain DataTable.RowChanged handlers run before the typed
            ''' event, then wraps the row and action in a typed argument.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Only builds the event argument object when at least one handler is attached to
                ' the typed event.
                If (Not (Me._Limit_FundGrpLimitTypeRowChangedEvent) Is Nothing) Then
                    RaiseEvent _Limit_FundGrpLimitTypeRowChanged(Me, New _Limit_FundGrpLimitTypeRowChangeEvent(CType(e.Row,_Limit_FundGrpLimitTypeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for the changing stage: handlers here see the row before the change is
            ''' committed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me._Limit_FundGrpLimitTypeRowChangingEvent) Is Nothing) Then
                    RaiseEvent _Limit_FundGrpLimitTypeRowChanging(Me, New _Limit_FundGrpLimitTypeRowChangeEvent(CType(e.Row,_Limit_FundGrpLimitTypeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after removal, and at that point the row's values can only be read through
            ''' its original version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me._Limit_FundGrpLimitTypeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _Limit_FundGrpLimitTypeRowDeleted(Me, New _Limit_FundGrpLimitTypeRowChangeEvent(CType(e.Row,_Limit_FundGrpLimitTypeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the row is removed, so handlers can still read its current values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me._Limit_FundGrpLimitTypeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _Limit_FundGrpLimitTypeRowDeleting(Me, New _Limit_FundGrpLimitTypeRowChangeEvent(CType(e.Row,_Limit_FundGrpLimitTypeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once, unlike calling Delete on
            ''' the row, which keeps it as Deleted until changes are accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_Limit_FundGrpLimitTypeRow(ByVal row As _Limit_FundGrpLimitTypeRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Called by XML serialization through the XmlSchemaProvider hook. It describes the
            ''' table as an open content sequence plus attributes naming its namespace and type. It
            ''' then makes sure the dataset's schema is in xs, adding it only when no byte-equal
            ''' copy is already registered.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read the dataset's namespace and
                ' serializable schema.
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' and lax processing validates only those elements whose schema is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard must occur at least once. Its MaxOccurs is left at the
                ' default of one, so it holds exactly one element from the diffgram namespace.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes carry the dataset namespace and this table's type name, so
                ' whoever reads the schema can tell which typed table it describes.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_Limit_FundGrpLimitTypeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already has schemas under the same target namespace can a duplicate
                ' exist, so the comparison is skipped otherwise.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds this dataset's schema bytes once, and s2 is refilled for each
                    ' candidate schema in turn.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clearing s2 before each write keeps bytes from a longer previous
                            ' candidate from staying at the end of the stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first rules out most non-matching schemas without
                            ' reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Walks both streams together and stops at the first pair of
                                ' differing bytes. With three-byte streams that differ at the
                                ' second byte, s1.Position ends at 2, not 3, so that candidate is
                                ' not treated as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' A matching schema is already registered, so the type is
                                    ' returned without adding another copy to xs.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the loop returns early,
                        ' ends normally or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched, so the dataset
                ' schema is registered here.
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
            ''' Sets the table name before initialization, then brackets InitClass with
            ''' BeginInit/EndInit so the work done there is completed when EndInit runs.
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
            ''' Builds the typed table from an existing untyped table. It copies CaseSensitive,
            ''' Locale and Namespace only where they differ from the owning dataset, so values that
            ''' match the dataset's are not set here. table.DataSet is dereferenced, so the source
            ''' table must belong to a DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString form, so two CultureInfo objects with the
                ' same name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whatever their values.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization path: the base restores the table from info, and InitVars runs
            ''' afterwards on the restored table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each ...Column property returns a stored DataColumn field, so callers get the column
            ''' without looking it up by name.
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
            ''' Same value as Rows.Count. Browsable(false) hides it from property grids in
            ''' designers.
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
            ''' Typed indexer over Rows; an index outside 0 to Count-1 raises the exception from the
            ''' underlying row collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _Limit_FundLimitTypeRow
                Get
                    Return CType(Me.Rows(index),_Limit_FundLimitTypeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed events carry the row already cast to _Limit_FundLimitTypeRow, so handlers
            ''' need no cast.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_FundLimitTypeRowChanging As _Limit_FundLimitTypeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_FundLimitTypeRowChanged As _Limit_FundLimitTypeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_FundLimitTypeRowDeleting As _Limit_FundLimitTypeRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_FundLimitTypeRowDeleted As _Limit_FundLimitTypeRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be a detached row from this table, typically from NewRow. Adding a row
            ''' that already belongs to a table raises an exception from Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_Limit_FundLimitTypeRow(ByVal row As _Limit_FundLimitTypeRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates and adds a row in one call. Arguments are placed by position, so their order
            ''' must match the column order exactly. If Rows.Add throws, for example on a duplicate
            ''' key, the row stays detached and nothing is returned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_Limit_FundLimitTypeRow( _
                        ByVal qFundCode As String,  _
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
                        ByVal KeyInBy As String) As _Limit_FundLimitTypeRow
                Dim rowLimit_FundLimitTypeRow As _Limit_FundLimitTypeRow = CType(Me.NewRow,_Limit_FundLimitTypeRow)
                ' Positional mapping: with the arguments "F1", "Equity", 0.1, 0.0, 0.08, and so
                ' on, 0.1 lands in Limit_MAX, 0.0 in Limit_MIN and 0.08 in ThresHold.
                Dim columnValuesArray() As Object = New Object() {qFundCode, LimitType, Limit_MAX, Limit_MIN, ThresHold, ValueField, Denominator, DenoUDV, ActiveFlag, NonStandardFlag, LimitClass, qEcoViewCode, KeyInDate, KeyInBy}
                rowLimit_FundLimitTypeRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowLimit_FundLimitTypeRow)
                Return rowLimit_FundLimitTypeRow
            End Function
            
            ''' <summary>
            ''' Looks the row up through the table's primary key with the values in the order
            ''' qFundCode, LimitType. It returns Nothing when no row has that pair, and Rows.Find
            ''' throws if the table has no primary key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCodeLimitType(ByVal qFundCode As String, ByVal LimitType As String) As _Limit_FundLimitTypeRow
                Return CType(Me.Rows.Find(New Object() {qFundCode, LimitType}),_Limit_FundLimitTypeRow)
            End Function
            
            ''' <summary>
            ''' MyBase.Clone builds the copy through CreateInstance, which is why the cast to this
            ''' type succeeds. InitVars then runs on the copy before it is returned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As _Limit_FundLimitTypeDataTable = CType(MyBase.Clone,_Limit_FundLimitTypeDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class whenever it needs a new empty table of this type, as in
            ''' Clone, so copies keep the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New _Limit_FundLimitTypeDataTable()
            End Function
            
        End Class
        
    End Class
    
End Namespace
