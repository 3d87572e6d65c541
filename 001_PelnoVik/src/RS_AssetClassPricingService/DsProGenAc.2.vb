' Defines part of the typed DataSet DsProGenAc: the column setup, typed row creation, typed change
' events and XML schema support of the fund strategy table, plus the column fields, constructors
' and accessors of the unit pricing transaction table. Column setup creates each DataColumn and
' adds it to the base Columns collection, then applies a composite primary key on StrategyDate and
' uFundCode along with null and length limits. Rows are created through NewRow, which routes to
' NewRowFromBuilder so that rows come out typed. Each base row-change hook forwards to a typed
' event, and only when a handler is attached. GetTypedTableSchema describes the table for XML
' serialization and registers the dataset schema in the supplied set, unless a schema whose
' serialized bytes compare as the same is already there.
Option Strict Off
Option Explicit On

Namespace RS_AssetClassPricingService
    
    Partial Public Class DsProGenAc
        Inherits Global.System.Data.DataSet
        
        Partial Public Class BoAAAACFundStrategyDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAACFundStrategyRow)
            
            ''' <summary>
            ''' Builds the table's schema in a fixed order: every column is created and added to the
            ''' base Columns collection before the key and per-column limits are applied, because
            ''' the UniqueConstraint at the end needs its columns to already belong to this table.
            ''' The order of the Add calls also becomes the column ordinal order, so code that reads
            ''' rows by index and the element order in written XML both depend on it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The third argument Nothing means no expression, so every column here holds
                ' stored values only. MappingType.Element makes each column serialize as a child
                ' element of its row in XML.
                Me.columnStrategyDate = New Global.System.Data.DataColumn("StrategyDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStrategyDate)
                Me.columnuFundCode = New Global.System.Data.DataColumn("uFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnuFundCode)
                Me.columnCashPool = New Global.System.Data.DataColumn("CashPool", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashPool)
                Me.columnPool2 = New Global.System.Data.DataColumn("Pool2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool2)
                Me.columnPool3 = New Global.System.Data.DataColumn("Pool3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool3)
                Me.columnPool4 = New Global.System.Data.DataColumn("Pool4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool4)
                Me.columnPool5 = New Global.System.Data.DataColumn("Pool5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool5)
                Me.columnPool6 = New Global.System.Data.DataColumn("Pool6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool6)
                Me.columnPool7 = New Global.System.Data.DataColumn("Pool7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool7)
                Me.columnPool8 = New Global.System.Data.DataColumn("Pool8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool8)
                Me.columnPool9 = New Global.System.Data.DataColumn("Pool9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool9)
                Me.columnPool10 = New Global.System.Data.DataColumn("Pool10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool10)
                ' ExtraPool is the only text column among the pool values; CashPool, Pool2 to
                ' Pool10 and PoolTotal are all Double.
                Me.columnExtraPool = New Global.System.Data.DataColumn("ExtraPool", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtraPool)
                ' PoolTotal has no expression, so nothing in this table keeps it equal to the sum
                ' of the pool columns; whatever value is assigned is what gets stored.
                Me.columnPoolTotal = New Global.System.Data.DataColumn("PoolTotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPoolTotal)
                Me.columnCloseFlag = New Global.System.Data.DataColumn("CloseFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseFlag)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Declares StrategyDate plus uFundCode as the primary key, because the last
                ' argument is True. While constraints are enforced, adding a second row with the
                ' same date and a uFundCode of F01 as an existing row fails with a
                ' ConstraintException. The same uFundCode on a different date is accepted.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnStrategyDate, Me.columnuFundCode}, true))
                ' All seventeen columns are made non-nullable and none has a default value. A row
                ' from NewBoAAAACFundStrategyRow therefore needs every column assigned before it
                ' is added to Rows, or the add throws NoNullAllowedException. Assigning DBNull to
                ' any of these columns later throws as well.
                Me.columnStrategyDate.AllowDBNull = false
                Me.columnuFundCode.AllowDBNull = false
                ' MaxLength limits are checked when a value is assigned: a uFundCode of 16
                ' characters is rejected with an ArgumentException, while one of 15 fits.
                ' ExtraPool allows 1000 characters, CloseFlag at most one and KeyInBy 20.
                Me.columnuFundCode.MaxLength = 15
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
                Me.columnExtraPool.AllowDBNull = false
                Me.columnExtraPool.MaxLength = 1000
                Me.columnPoolTotal.AllowDBNull = false
                Me.columnCloseFlag.AllowDBNull = false
                Me.columnCloseFlag.MaxLength = 1
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached row of this table's row type, which is not in Rows until it is
            ''' added. The cast holds because NewRow builds its rows through NewRowFromBuilder
            ''' below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAACFundStrategyRow() As BoAAAACFundStrategyRow
                Return CType(Me.NewRow,BoAAAACFundStrategyRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this whenever it creates a row, so every row this table makes
            ''' is a BoAAAACFundStrategyRow. Returning any other type would break the casts in
            ''' NewBoAAAACFundStrategyRow and in the event overrides.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New BoAAAACFundStrategyRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds; the base uses this when it creates
            ''' row arrays, such as the results of Select.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(BoAAAACFundStrategyRow)
            End Function
            
            ''' <summary>
            ''' Runs the base handling first, so subscribers to the untyped RowChanged event see the
            ''' change before subscribers to the typed event. The cast of e.Row relies on
            ''' NewRowFromBuilder having built every row as this table's row type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The Event suffix names the backing delegate field that Visual Basic declares for
                ' the event; it is Nothing when no handler is attached, and then building the
                ' typed argument object is skipped.
                If (Not (Me.BoAAAACFundStrategyRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoAAAACFundStrategyRowChanged(Me, New BoAAAACFundStrategyRowChangeEvent(CType(e.Row,BoAAAACFundStrategyRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the change takes effect, so an exception thrown from a
            ''' BoAAAACFundStrategyRowChanging handler propagates out of the base change and stops
            ''' it. e.Action tells which kind of change is pending.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.BoAAAACFundStrategyRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoAAAACFundStrategyRowChanging(Me, New BoAAAACFundStrategyRowChangeEvent(CType(e.Row,BoAAAACFundStrategyRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' When this runs the row is already in the Deleted state. Handlers can read its values
            ''' only through DataRowVersion.Original, and reading current values throws
            ''' DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoAAAACFundStrategyRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoAAAACFundStrategyRowDeleted(Me, New BoAAAACFundStrategyRowChangeEvent(CType(e.Row,BoAAAACFundStrategyRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised while the row still holds its current values, so this is the last point at
            ''' which handlers can read them in the normal way.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoAAAACFundStrategyRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoAAAACFundStrategyRowDeleting(Me, New BoAAAACFundStrategyRowChangeEvent(CType(e.Row,BoAAAACFundStrategyRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely instead of marking it
            ''' Deleted, so a later data adapter update sends no DELETE for it. Rows meant to be
            ''' deleted in the database are marked with the row's own Delete method instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAACFundStrategyRow(ByVal row As BoAAAACFundStrategyRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns a complex type that describes the table as optional XML Schema content
            ''' followed by a required diffgram. Along the way it makes sure the dataset's whole
            ''' schema is present in xs, so that the type's namespace can be resolved.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenAc is built only to read its Namespace and its serializable
                ' schema; the instance is not used for anything else.
                Dim ds As DsProGenAc = New DsProGenAc()
                ' The first particle accepts zero or more elements from the XML Schema namespace,
                ' where MaxOccurs of Decimal.MaxValue means unbounded. This leaves room for an
                ' inline schema ahead of the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second particle requires at least one element from the diffgram namespace,
                ' the format that carries rows together with their change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Two fixed attributes carry the dataset namespace and the literal table type
                ' name, and the type emits both as constant values.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoAAAACFundStrategyDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A duplicate check is needed only when xs already holds schemas for the dataset's
                ' target namespace; otherwise the schema is added directly at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written to s1 once; each existing candidate is
                        ' then written to s2 and compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each write, so bytes from the previous
                            ' candidate cannot pad the next one and distort the length test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A candidate whose serialized length differs is skipped without any
                            ' byte comparison; for example, 4,096 bytes against 4,100 goes
                            ' straight to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first pair of
                                ' unequal bytes or when s1 runs out. Each test calls ReadByte,
                                ' which advances both positions.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 standing at its end is taken as a match, so the existing
                                ' schema is kept and the type is returned without adding the
                                ' dataset schema a second time. The Finally block still closes
                                ' both streams on this early return.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs whether the loop returns early, ends without a match or throws, so
                        ' both memory streams are closed in every case.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or when none of its schemas
                ' matched. The dataset schema is added and the same complex type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoAAAACUnitPricingTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAACUnitPricingTrnRow)
            
            ''' <summary>
            ''' These fields are exactly what the read-only Column properties below return; the
            ''' properties neither check nor create them.
            ''' </summary>
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnLastValueDate As Global.System.Data.DataColumn
            
            Private columnuFundCode As Global.System.Data.DataColumn
            
            Private columnLastNAV As Global.System.Data.DataColumn
            
            Private columnGAV As Global.System.Data.DataColumn
            
            Private columnNAV As Global.System.Data.DataColumn
            
            Private columnMgtFee As Global.System.Data.DataColumn
            
            Private columnTrusteeFee As Global.System.Data.DataColumn
            
            Private columnNewCapital As Global.System.Data.DataColumn
            
            Private columnNewUnits As Global.System.Data.DataColumn
            
            Private columnNAVPerUnit As Global.System.Data.DataColumn
            
            Private columnBuyPrice As Global.System.Data.DataColumn
            
            Private columnSellPrice As Global.System.Data.DataColumn
            
            Private columnUnitsBF As Global.System.Data.DataColumn
            
            Private columnUnitsCF As Global.System.Data.DataColumn
            
            Private columnCapitalBF As Global.System.Data.DataColumn
            
            Private columnMgtFeeBF As Global.System.Data.DataColumn
            
            Private columnTrusteeFeeBF As Global.System.Data.DataColumn
            
            Private columnCapitalCF As Global.System.Data.DataColumn
            
            Private columnMgtFeeCF As Global.System.Data.DataColumn
            
            Private columnTrusteeFeeCF As Global.System.Data.DataColumn
            
            Private columnMgtFeeRate As Global.System.Data.DataColumn
            
            Private columnTrusteeFeeRate As Global.System.Data.DataColumn
            
            Private columnMargin As Global.System.Data.DataColumn
            
            Private columnCheck1 As Global.System.Data.DataColumn
            
            Private columnPubPriceRnding As Global.System.Data.DataColumn
            
            Private columnCloseFlag As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The table name is set before InitClass runs, so the columns are built on a table
            ''' already named BoAAAACUnitPricingTrn. BeginInit and EndInit bracket the setup so that
            ''' the table handles it as a single initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "BoAAAACUnitPricingTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing untyped table, but not its columns or
            ''' rows. CaseSensitive, Locale and Namespace are copied only when they differ from the
            ''' owning dataset's values, so matching values keep following the dataset. Prefix and
            ''' MinimumCapacity are copied unconditionally. The table must belong to a DataSet,
            ''' because table.DataSet is read without a check and throws a NullReferenceException
            ''' when it is Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString. For example, en-US
                ' against en-US leaves Locale alone, while fr-FR against en-US copies it.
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
            ''' Deserialization constructor: the base rebuilds the table from info, and InitVars is
            ''' then called on the restored table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Exposes the column object rather than a value, for places where ADO.NET takes a
            ''' DataColumn, such as building relations or indexing a row by column. The other Column
            ''' properties below follow the same pattern.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property uFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnuFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastNAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastNAV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGAV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNAV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MgtFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMgtFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NewCapitalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNewCapital
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NewUnitsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNewUnits
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAVPerUnitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNAVPerUnit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SellPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSellPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitsBF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsCFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitsCF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapitalBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCapitalBF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MgtFeeBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMgtFeeBF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeeBFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeFeeBF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapitalCFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCapitalCF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MgtFeeCFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMgtFeeCF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeeCFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeFeeCF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MgtFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMgtFeeRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrusteeFeeRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarginColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMargin
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Check1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCheck1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PubPriceRndingColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPubPriceRnding
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCloseFlag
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
            ''' Mirrors Rows.Count, which includes rows marked Deleted until their changes are
            ''' accepted, so it can exceed the number of live rows. Browsable(False) hides it from
            ''' designer property grids.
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
            ''' Gives positional access into Rows: index 0 is the first row, and an index at or
            ''' beyond Count throws. Rows that are deleted but not yet accepted still occupy
            ''' positions. The cast assumes every row in Rows is a BoAAAACUnitPricingTrnRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAACUnitPricingTrnRow
                Get
                    Return CType(Me.Rows(index),BoAAAACUnitPricingTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Declared with BoAAAACUnitPricingTrnRowChangeEventHandler, so subscribers must match
            ''' that delegate's signature rather than the base DataRowChangeEventHandler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAACUnitPricingTrnRowChanging As BoAAAACUnitPricingTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Companion to the Changing event above; the base table's own RowChanged event remains
            ''' available alongside it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAACUnitPricingTrnRowChanged As BoAAAACUnitPricingTrnRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
