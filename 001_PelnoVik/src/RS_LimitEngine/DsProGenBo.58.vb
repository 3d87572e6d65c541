' Provides part of a typed DataSet: a five-column end-of-day exchange check table and the first
' members of a position holding table. Each table keeps one field per DataColumn. InitClass
' creates the columns and fills those fields. InitVars rebinds the fields by column name after the
' columns already exist, which happens after Clone or deserialization. The typed properties just
' return the fields, and every row the tables create is a typed row, so the casts in the indexer
' and row events hold. GetTypedTableSchema supplies the XML schema type used when a table is
' serialized on its own.
Option Strict Off
Option Explicit On

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_EodExchangeCheckDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_EodExchangeCheckRow)
            
            ''' <summary>
            ''' Returns the cached StockCurrency column field; like every column accessor here it is
            ''' Nothing until InitClass or InitVars has assigned the field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' InitClass marks this column read-only; the typed Add method still fills it through
            ''' ItemArray on a fresh row before that row joins the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PassFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPassFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Read-only like PassFlag; InitClass also caps its string length at 130 characters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MessageColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMessage
                End Get
            End Property
            
            ''' <summary>
            ''' FXSource holds a Short, so values outside -32768 to 32767 cannot be stored here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FXSourceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFXSource
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, which includes rows marked Deleted that have not yet
            ''' been accepted; Browsable(false) keeps it out of designer property grids.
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
            ''' The cast cannot fail for rows made by this table, because NewRowFromBuilder makes
            ''' every row a sp_EodExchangeCheckRow; an index outside 0 to Count-1 throws from Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodExchangeCheckRow
                Get
                    Return CType(Me.Rows(index),sp_EodExchangeCheckRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The row must be detached and created by this table, for example by
            ''' Newsp_EodExchangeCheckRow; Rows.Add rejects a row that already belongs to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodExchangeCheckRow(ByVal row As sp_EodExchangeCheckRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, and returns the attached row so callers
            ''' can read it back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodExchangeCheckRow(ByVal FundCurrency As String, ByVal StockCurrency As String, ByVal PassFlag As Integer, ByVal Message As String, ByVal FXSource As Short) As sp_EodExchangeCheckRow
                Dim rowsp_EodExchangeCheckRow As sp_EodExchangeCheckRow = CType(Me.NewRow,sp_EodExchangeCheckRow)
                ' Array order must match the column order from InitClass. Swapping PassFlag and
                ' Message would put a string into an Integer column and fail the conversion.
                Dim columnValuesArray() As Object = New Object() {FundCurrency, StockCurrency, PassFlag, Message, FXSource}
                ' Values are set while the row is still detached, so a bad value stops the call
                ' before the row is added. For example, FundCurrency "USDT" exceeds MaxLength 3
                ' and throws.
                rowsp_EodExchangeCheckRow.ItemArray = columnValuesArray
                ' Adding raises RowChanging and RowChanged with the Add action, which reach the
                ' typed event handlers below.
                Me.Rows.Add(rowsp_EodExchangeCheckRow)
                Return rowsp_EodExchangeCheckRow
            End Function
            
            ''' <summary>
            ''' Copies structure but not data; the base Clone builds its instance through
            ''' CreateInstance, which is why the cast to the typed table succeeds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_EodExchangeCheckDataTable = CType(MyBase.Clone,sp_EodExchangeCheckDataTable)
                ' The copied columns are new objects, so the clone's column fields must be rebound
                ' by name, or its accessors would return Nothing.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class whenever it needs a fresh table of the same kind, so copies
            ''' stay typed instead of becoming plain DataTables.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_EodExchangeCheckDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name. A name missing from Columns yields Nothing, leaving
            ''' that field and its accessor Nothing, so these names must match the ones InitClass
            ''' uses.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnMessage = MyBase.Columns("Message")
                Me.columnFXSource = MyBase.Columns("FXSource")
            End Sub
            
            ''' <summary>
            ''' Defines the schema in a fixed order: FundCurrency, StockCurrency, PassFlag, Message,
            ''' FXSource. That order fixes the ItemArray positions used by the typed Add method.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is a string, Integer or Short element column with no expression;
                ' MappingType.Element writes it as a child element in XML.
                Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnPassFlag = New Global.System.Data.DataColumn("PassFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnMessage = New Global.System.Data.DataColumn("Message", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMessage)
                Me.columnFXSource = New Global.System.Data.DataColumn("FXSource", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFXSource)
                ' Both currency columns accept at most 3 characters, so "EUR" fits and any longer
                ' value is rejected when set.
                Me.columnFundCurrency.MaxLength = 3
                Me.columnStockCurrency.MaxLength = 3
                ' PassFlag and Message can be filled at row creation but are locked against later
                ' edits through the row.
                Me.columnPassFlag.ReadOnly = true
                Me.columnMessage.ReadOnly = true
                Me.columnMessage.MaxLength = 130
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with default values; it does not count toward Count
            ''' until it is passed to Addsp_EodExchangeCheckRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodExchangeCheckRow() As sp_EodExchangeCheckRow
                Return CType(Me.NewRow,sp_EodExchangeCheckRow)
            End Function
            
            ''' <summary>
            ''' NewRow routes through here, which is what makes every row of this table typed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_EodExchangeCheckRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type this table holds, keeping it consistent with
            ''' NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_EodExchangeCheckRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first, so plain RowChanged handlers see the change before the
            ''' typed event is raised.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden event backing field is Nothing when no handler is attached; checking
                ' it avoids building event arguments for nobody.
                If (Not (Me.sp_EodExchangeCheckRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EodExchangeCheckRowChanged(Me, New sp_EodExchangeCheckRowChangeEvent(CType(e.Row,sp_EodExchangeCheckRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed; the base handlers run before the typed ones
            ''' here as well.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EodExchangeCheckRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodExchangeCheckRowChanging(Me, New sp_EodExchangeCheckRowChangeEvent(CType(e.Row,sp_EodExchangeCheckRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By this point the row is marked Deleted but, until changes are accepted, it stays in
            ''' Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EodExchangeCheckRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodExchangeCheckRowDeleted(Me, New sp_EodExchangeCheckRowChangeEvent(CType(e.Row,sp_EodExchangeCheckRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, so typed handlers still see the row in its prior state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EodExchangeCheckRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodExchangeCheckRowDeleting(Me, New sp_EodExchangeCheckRowChangeEvent(CType(e.Row,sp_EodExchangeCheckRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out at once instead of marking it Deleted, so no delete is
            ''' recorded for a later data adapter update; use the row's Delete method when one is
            ''' needed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodExchangeCheckRow(ByVal row As sp_EodExchangeCheckRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the schema type for this table and makes sure the owning dataset schema is in
            ''' xs exactly once. A byte-identical copy already in the set stops a second one being
            ''' added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset supplies the namespace and the full schema that the type
                ' refers to.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' validated laxly, so the inline schema may appear or be absent.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which is where the row data sits.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the dataset namespace and the table type name, so a
                ' reader can tie the XML back to this table class.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_EodExchangeCheckDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is searched for only by target namespace; if no schema with
                ' that namespace is in xs, it is added below without any comparison.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is written once to s1 and reused for every
                        ' comparison in the loop.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each write, so it holds only the current schema
                            ' and lengths can be compared directly.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only schemas of equal serialized size are compared byte by byte;
                            ' others are skipped without reading.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from both streams, advancing them
                                ' together. If both hold the same 100 bytes, the loop ends with
                                ' s1.Position at 100.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned without adding dsSchema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on the early return, on normal
                        ' exit and on an exception.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no stored schema matched or the namespace was absent; dsSchema is
                ' added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
    
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentUTFHoldingDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow)
            
            ''' <summary>
            ''' Each field caches one column of this table, named after the column it holds. The
            ''' constructors and InitVars set them, and the public Column properties return them.
            ''' </summary>
            Private columnqMasterFlag As Global.System.Data.DataColumn
            
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnMarketValueDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnParcelID As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnDevCostFC As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnBookValue As Global.System.Data.DataColumn
            
            Private columnBookValue1Int As Global.System.Data.DataColumn
            
            Private columnMarketValueSC As Global.System.Data.DataColumn
            
            Private columnMarketValueFC As Global.System.Data.DataColumn
            
            Private columnRefMarketValueFC As Global.System.Data.DataColumn
            
            Private columnLastMarketValue As Global.System.Data.DataColumn
            
            Private columnExchgRate As Global.System.Data.DataColumn
            
            Private columnUnrealisedGainsStock As Global.System.Data.DataColumn
            
            Private columnDRGainsStock As Global.System.Data.DataColumn
            
            Private columnCRGainsStock As Global.System.Data.DataColumn
            
            Private columnUnrealisedGainsExchg As Global.System.Data.DataColumn
            
            Private columnDRGainsExchg As Global.System.Data.DataColumn
            
            Private columnCRGainsExchg As Global.System.Data.DataColumn
            
            Private columnTIncome As Global.System.Data.DataColumn
            
            Private columnTRealisedGain As Global.System.Data.DataColumn
            
            Private columnTRealisedGainFX As Global.System.Data.DataColumn
            
            Private columnTUnrealisedGainsStock As Global.System.Data.DataColumn
            
            Private columnTUnrealisedGainsExchg As Global.System.Data.DataColumn
            
            Private columnValGains As Global.System.Data.DataColumn
            
            Private columnCheckValReturn As Global.System.Data.DataColumn
            
            Private columnRatio As Global.System.Data.DataColumn
            
            Private columnPriceCurr As Global.System.Data.DataColumn
            
            Private columnPurchaseYTM As Global.System.Data.DataColumn
            
            Private columnValueYTM As Global.System.Data.DataColumn
            
            Private columnAccruedInterest As Global.System.Data.DataColumn
            
            Private columnDRAccruedInt As Global.System.Data.DataColumn
            
            Private columnCRAccruedInt As Global.System.Data.DataColumn
            
            Private columnAmortAccreation As Global.System.Data.DataColumn
            
            Private columnDRAmortAccre As Global.System.Data.DataColumn
            
            Private columnCRAmortAccre As Global.System.Data.DataColumn
            
            Private columnDiminution As Global.System.Data.DataColumn
            
            Private columnDRDiminution As Global.System.Data.DataColumn
            
            Private columnCRDiminution As Global.System.Data.DataColumn
            
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            Private columnqIntSector As Global.System.Data.DataColumn
            
            Private columnqRank As Global.System.Data.DataColumn
            
            Private columnBoard As Global.System.Data.DataColumn
            
            Private columnCloseCycle As Global.System.Data.DataColumn
            
            Private columnLCD As Global.System.Data.DataColumn
            
            Private columnNCD As Global.System.Data.DataColumn
            
            Private columnBndCalc_c As Global.System.Data.DataColumn
            
            Private columnExFaceValue As Global.System.Data.DataColumn
            
            Private columnExPreAcq As Global.System.Data.DataColumn
            
            Private columnExPreAcqSC As Global.System.Data.DataColumn
            
            Private columnPreAcqSC As Global.System.Data.DataColumn
            
            Private columnTestValue As Global.System.Data.DataColumn
            
            Private columnvaHedgeTagKey As Global.System.Data.DataColumn
            
            Private columniMultiEvtFlag As Global.System.Data.DataColumn
            
            Private columnfPriceMultiple As Global.System.Data.DataColumn
            
            Private columnfRefPrice As Global.System.Data.DataColumn
            
            Private columniDelta As Global.System.Data.DataColumn
            
            Private columnValFlag As Global.System.Data.DataColumn
            
            Private columnDuration As Global.System.Data.DataColumn
            
            Private columnMaturityProfit As Global.System.Data.DataColumn
            
            Private columnFoFV As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the table name first, then creates the columns between BeginInit and EndInit,
            ''' so the schema is built in initialization mode and finalized once.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pvLorvoVexPositionMstHstSelectCurrentUTFHolding"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, but no columns are created or
            ''' bound here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Reads the source table's DataSet, so the table passed in must belong to a
                ' DataSet. Each setting is copied only when it differs from that dataset's, so
                ' matching values are not set explicitly.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString form, so two cultures with the same name
                ' count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, whatever the dataset
                ' holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores columns and rows from the serialized data, so InitVars
            ''' only rebinds the fields by name and does not build columns again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Like every accessor below, it returns the cached field set by InitClass or InitVars.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the HistoryDate column field; it is Nothing if the field has not been bound.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' qFundCode and qStockCode return their cached fields the same way as the other
            ''' accessors.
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
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            ''' <summary>
            ''' UnitFaceValue is reached the same way; code that needs it must run after
            ''' construction or InitVars, or it receives Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
