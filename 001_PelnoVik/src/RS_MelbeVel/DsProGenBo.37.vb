' Defines two typed DataTable classes nested in the DsProGenBo DataSet. The first table gets its
' column layout, composite primary key, null rules and length limits from InitClass, creates its
' own typed row objects, and re-raises each base row event as a typed event after the base event
' has fired. Its shared GetTypedTableSchema method gives XML serialization a schema type and adds
' the DataSet's schema to the caller's schema set unless an identical one is already there.
' CheckRecordCountDataTable has no columns: its constructors set the table name or copy settings
' from another table, and its add, clone and factory members work with rows that hold no values.
Option Strict Off
Option Explicit On

Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
        
        ''' <summary>
        ''' Builds the table layout in three steps: each column is created and added in turn, then
        ''' the composite key is added, then null and length rules are set. Columns are added in the
        ''' order listed, so a row's ItemArray positions follow this order, with qMasterFlag at
        ''' index 0 and StockCurrency last. Adding, removing or moving a column here shifts every
        ''' later index.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element writes each column as a child element rather than an attribute
            ' when the table is written to XML.
            Me.columnqMasterFlag = New Global.System.Data.DataColumn("qMasterFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterFlag)
            Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnParcelID = New Global.System.Data.DataColumn("ParcelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelID)
            Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnMarketValueDate = New Global.System.Data.DataColumn("MarketValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueDate)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnBookValue = New Global.System.Data.DataColumn("BookValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookValue)
            Me.columnBookValue1Int = New Global.System.Data.DataColumn("BookValue1Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookValue1Int)
            Me.columnMarketValueSC = New Global.System.Data.DataColumn("MarketValueSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueSC)
            Me.columnMarketValueFC = New Global.System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueFC)
            Me.columnLastMarketValue = New Global.System.Data.DataColumn("LastMarketValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastMarketValue)
            Me.columnAccruedInterest = New Global.System.Data.DataColumn("AccruedInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedInterest)
            Me.columnLCD = New Global.System.Data.DataColumn("LCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCD)
            Me.columnNCD = New Global.System.Data.DataColumn("NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCD)
            Me.columnUTFlag = New Global.System.Data.DataColumn("UTFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFlag)
            Me.columnPurchaseYTM = New Global.System.Data.DataColumn("PurchaseYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseYTM)
            Me.columnPriceCurr = New Global.System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCurr)
            Me.columnFrequency = New Global.System.Data.DataColumn("Frequency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrequency)
            Me.columnDayCountBasis = New Global.System.Data.DataColumn("DayCountBasis", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayCountBasis)
            Me.columnFixedRate = New Global.System.Data.DataColumn("FixedRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFixedRate)
            Me.columnValueYTM = New Global.System.Data.DataColumn("ValueYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueYTM)
            Me.columnfRefPrice = New Global.System.Data.DataColumn("fRefPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfRefPrice)
            Me.columnWSPrice = New Global.System.Data.DataColumn("WSPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSPrice)
            Me.columnValCode = New Global.System.Data.DataColumn("ValCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValCode)
            Me.columnFloatIndex = New Global.System.Data.DataColumn("FloatIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFloatIndex)
            Me.columnSecFixedRate = New Global.System.Data.DataColumn("SecFixedRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecFixedRate)
            Me.columnSecFloatIndex = New Global.System.Data.DataColumn("SecFloatIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecFloatIndex)
            Me.columnSecondPrincipal = New Global.System.Data.DataColumn("SecondPrincipal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecondPrincipal)
            Me.columnDerType = New Global.System.Data.DataColumn("DerType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDerType)
            Me.columnSwapExRate = New Global.System.Data.DataColumn("SwapExRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSwapExRate)
            Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            ' The final True makes this unique constraint the table's primary key. Two rows with
            ' the same qMasterFlag, HistoryDate and qMasterID collide even if every other column
            ' differs. For example, adding a second row with flag 1, the same HistoryDate and ID
            ' "A" raises a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
            Me.columnqMasterFlag.AllowDBNull = false
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnParcelID.AllowDBNull = false
            ' A string longer than MaxLength is rejected when assigned, so a 51-character ParcelID
            ' raises an ArgumentException.
            Me.columnParcelID.MaxLength = 50
            Me.columnqMasterID.AllowDBNull = false
            Me.columnqMasterID.MaxLength = 100
            Me.columnPurchaseDate.AllowDBNull = false
            Me.columnMarketValueDate.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundName.AllowDBNull = false
            Me.columnFundName.MaxLength = 350
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnUnitFaceValue.AllowDBNull = false
            Me.columnCostSC.AllowDBNull = false
            Me.columnCostFC.AllowDBNull = false
            Me.columnStatus.AllowDBNull = false
            ' Status holds at most one character.
            Me.columnStatus.MaxLength = 1
            Me.columnBookValue.AllowDBNull = false
            Me.columnBookValue1Int.AllowDBNull = false
            Me.columnMarketValueSC.AllowDBNull = false
            Me.columnMarketValueFC.AllowDBNull = false
            Me.columnLastMarketValue.AllowDBNull = false
            Me.columnAccruedInterest.AllowDBNull = false
            Me.columnLCD.AllowDBNull = false
            Me.columnNCD.AllowDBNull = false
            Me.columnUTFlag.AllowDBNull = false
            Me.columnPurchaseYTM.AllowDBNull = false
            Me.columnPriceCurr.AllowDBNull = false
            Me.columnValueYTM.AllowDBNull = false
            Me.columnfRefPrice.AllowDBNull = false
            ' ValCode, FloatIndex, SecFloatIndex and DerType get length limits but no AllowDBNull
            ' rule, so they accept DBNull. Frequency, DayCountBasis, FixedRate, WSPrice,
            ' SecFixedRate, SecondPrincipal and SwapExRate are also left nullable. Every other
            ' column must have a value before a row can be added.
            Me.columnValCode.MaxLength = 50
            Me.columnFloatIndex.MaxLength = 15
            Me.columnSecFloatIndex.MaxLength = 15
            Me.columnDerType.MaxLength = 3
            ' StockCurrency is required and limited to three characters.
            Me.columnStockCurrency.AllowDBNull = false
            Me.columnStockCurrency.MaxLength = 3
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema. The row is not in the table until it is
        ''' passed to Rows.Add, and until then it takes part in no constraint checks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow() As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
            ' The cast succeeds because NewRow builds its row through the NewRowFromBuilder
            ' override below.
            Return CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this whenever it creates a row, including NewRow and loading. Every
        ''' row this table holds is therefore the typed row class, which the casts in the event
        ''' overrides rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table, which uses it when it builds arrays of
        ''' rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so handlers of the standard RowChanged event see the change
        ''' before handlers of the typed event. Both receive the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChanged(Me, New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Handlers can throw here to stop a pending change. Because the base event is raised
        ''' first, a throw from a RowChanging handler stops the change before the typed event fires.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChanging(Me, New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' When this event fires, the row is already in the Deleted state, so reading its current
        ''' column values throws DeletedRowInaccessibleException. Handlers must read the Original
        ''' version instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowDeleted(Me, New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The row is still readable here, so handlers can inspect its values before the deletion
        ''' goes ahead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowDeleting(Me, New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection completely rather than marking it
        ''' Deleted. It therefore leaves no pending delete for a later update to act on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named by the XmlSchemaProvider attribute, this method supplies the XML schema type for
        ''' the table. It builds a complex type that accepts any XML Schema content followed by
        ''' diffgram content, and it fixes the namespace and table type name as attributes. It then
        ''' makes sure the DataSet's full schema is present in xs. The schema is added only when xs
        ''' has no byte-identical schema for the same target namespace, so repeated calls do not
        ''' register duplicates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DsProGenBo instance is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Zero to unbounded occurrences, with Decimal.MaxValue standing for unbounded. Lax
            ' processing validates content only where a matching schema is known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' With MinOccurs set to 1 and the default MaxOccurs of 1, exactly one diffgram element
            ' is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed value ties the serialized table to the namespace of the DataSet it belongs
            ' to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A byte comparison is needed only if xs already holds schemas with this target
            ' namespace. Otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1 and compared against each
                    ' candidate in turn.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate is written, so bytes from a longer
                        ' earlier schema cannot remain at the end.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths are skipped without a byte scan.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the end of s1 or at the
                            ' first unequal pair of bytes. The loop body is empty because the
                            ' condition does all the work.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match.
                            If (s1.Position = s1.Length) Then
                                ' An equivalent schema is already registered, so the method
                                ' returns without adding dsSchema. The Finally block still closes
                                ' both streams.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed on every exit from the Try block, including the early
                    ' return on a match and any exception thrown while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the target namespace or none of them matched byte
            ' for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CheckRecordCountDataTable
        Inherits Global.System.Data.TypedTableBase(Of CheckRecordCountRow)
        
        ''' <summary>
        ''' Sets the table name before InitClass runs. BeginInit and EndInit bracket the setup,
        ''' although InitClass adds no columns to this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CheckRecordCount"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the settings of an existing table without copying its columns or rows. The table
        ''' passed in must belong to a DataSet, because its settings are compared with those of
        ''' table.DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet. Otherwise this table keeps inheriting them from whichever DataSet it
            ' joins. Locales are compared by their name strings.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, whether or not they differ from the
            ' DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when the table is deserialized. The base constructor restores the table, and
        ''' InitVars then re-binds the column fields, of which this table has none.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Gives the same value as Rows.Count. Browsable(False) keeps it out of designer property
        ''' grids.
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
        ''' Zero-based access to the table's rows. An index outside the range 0 to Count minus 1
        ''' throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CheckRecordCountRow
            Get
                Return CType(Me.Rows(index),CheckRecordCountRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events for this table. Handlers receive CheckRecordCountRow objects through
        ''' CheckRecordCountRowChangeEventHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CheckRecordCountRowChanging As CheckRecordCountRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CheckRecordCountRowChanged As CheckRecordCountRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CheckRecordCountRowDeleting As CheckRecordCountRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CheckRecordCountRowDeleted As CheckRecordCountRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from NewCheckRecordCountRow on this table and must not already be in a
        ''' table. Otherwise Rows.Add throws an ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddCheckRecordCountRow(ByVal row As CheckRecordCountRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddCheckRecordCountRow() As CheckRecordCountRow
            ' Creates a row, assigns it a zero-length value array to match the table's zero
            ' columns, and adds it. The result is an empty row that is already attached to the
            ' table.
            Dim rowCheckRecordCountRow As CheckRecordCountRow = CType(Me.NewRow,CheckRecordCountRow)
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowCheckRecordCountRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCheckRecordCountRow)
            Return rowCheckRecordCountRow
        End Function
        
        ''' <summary>
        ''' The base Clone creates the new table through CreateInstance and copies the schema.
        ''' InitVars then re-binds the clone's column fields to its own columns, not to this
        ''' table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CheckRecordCountDataTable = CType(MyBase.Clone,CheckRecordCountDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Makes clones and copies made by the base class this typed table rather than a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CheckRecordCountDataTable()
        End Function
        
        ''' <summary>
        ''' Has no column fields to bind because the table has no columns. It is still called after
        ''' deserialization and cloning.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Adds nothing, so a table built by the parameterless constructor starts with no columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        ''' <summary>
        ''' Returns a detached row. It must be passed to AddCheckRecordCountRow before it belongs to
        ''' the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewCheckRecordCountRow() As CheckRecordCountRow
            Return CType(Me.NewRow,CheckRecordCountRow)
        End Function
        
    End Class
    
End Class
End Namespace
