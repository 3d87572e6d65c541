' Defines two strongly typed DataTable classes nested in the DsProBndBo dataset. The first builds
' twenty columns in a fixed order, each with its own null, length or read-only rules, and its
' field-based add overload fills a row by position in that same order, so the two lists must stay
' in step. Each row change goes through the base DataTable handler first and is then raised again
' as a typed event that carries the row already cast. A shared schema method describes a table for
' XML serialization and adds the dataset schema to a schema set only when no matching copy is
' found there. The second table offers typed access by index, a row count, and a parameterless add
' that fills no columns.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization


Namespace RS_RadarReport
    
    Partial Public Class DsProBndBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GetBndMstStockViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetBndMstStockViewRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base handling has run, with the deleted row
            ''' already cast to the typed row and the action from the original event arguments.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetBndMstStockViewRowDeleted As sp_GetBndMstStockViewRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that the caller built, normally one obtained from
            ''' Newsp_GetBndMstStockViewRow, since Rows.Add rejects a row that belongs to another
            ''' table or is already in this one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetBndMstStockViewRow(ByVal row As sp_GetBndMstStockViewRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Parameters are given in column order, so each value lands in the column at the same
            ''' ordinal as InitClass created it; reordering either list would silently put values
            ''' into the wrong columns or fail on a type conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetBndMstStockViewRow( _
                        ByVal MaturityDate As Date,  _
                        ByVal qFundCode As String,  _
                        ByVal FundName As String,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal MarketValueSC As Double,  _
                        ByVal MarketValueFC As Decimal,  _
                        ByVal CostFC As Decimal,  _
                        ByVal CostSC As Decimal,  _
                        ByVal AvgCost As Decimal,  _
                        ByVal AvgCostSC As Decimal,  _
                        ByVal Price As Double,  _
                        ByVal UnGnL As Decimal,  _
                        ByVal TTrade As Integer,  _
                        ByVal PurchaseYTM As Double,  _
                        ByVal ValueYTM As Double,  _
                        ByVal AccruedInterest As Decimal,  _
                        ByVal PurchaseDate As Date,  _
                        ByVal Tenor As Integer,  _
                        ByVal PVBP As Double,  _
                        ByVal FundCurrency As String) As sp_GetBndMstStockViewRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row class always
                ' succeeds for rows made here.
                Dim rowsp_GetBndMstStockViewRow As sp_GetBndMstStockViewRow = CType(Me.NewRow,sp_GetBndMstStockViewRow)
                ' The array holds twenty values, one for each column; for example, index 0 goes to
                ' MaturityDate and index 19 goes to FundCurrency.
                Dim columnValuesArray() As Object = New Object() {MaturityDate, qFundCode, FundName, UnitFaceValue, MarketValueSC, MarketValueFC, CostFC, CostSC, AvgCost, AvgCostSC, Price, UnGnL, TTrade, PurchaseYTM, ValueYTM, AccruedInterest, PurchaseDate, Tenor, PVBP, FundCurrency}
                ' Assigning ItemArray sets every column at once by ordinal, and a value that
                ' cannot be converted to the column type throws here, before the row joins the
                ' table.
                rowsp_GetBndMstStockViewRow.ItemArray = columnValuesArray
                ' Rows.Add checks constraints such as AllowDBNull and raises the changing and
                ' changed events, so typed subscribers see the new row.
                Me.Rows.Add(rowsp_GetBndMstStockViewRow)
                Return rowsp_GetBndMstStockViewRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into an instance produced by CreateInstance but not
            ''' the rows; the clone's column fields still have to be bound to its own columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_GetBndMstStockViewDataTable = CType(MyBase.Clone,sp_GetBndMstStockViewDataTable)
                ' Without this call the clone's column fields would stay unset, so its typed
                ' accessors would have no columns to work with.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base DataTable when it needs a fresh instance, for example during
            ''' Clone, so the copy keeps this typed class rather than a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_GetBndMstStockViewDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each column field to the column of the same name already in the Columns
            ''' collection; used after cloning and deserialization, when columns exist but the
            ''' fields are unset. A name with no matching column leaves its field as Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
                Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnAvgCost = MyBase.Columns("AvgCost")
                Me.columnAvgCostSC = MyBase.Columns("AvgCostSC")
                Me.columnPrice = MyBase.Columns("Price")
                Me.columnUnGnL = MyBase.Columns("UnGnL")
                Me.columnTTrade = MyBase.Columns("TTrade")
                Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
                Me.columnValueYTM = MyBase.Columns("ValueYTM")
                Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnTenor = MyBase.Columns("Tenor")
                Me.columnPVBP = MyBase.Columns("PVBP")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            End Sub
            
            ''' <summary>
            ''' Creates the columns and sets their rules; the order of the Add calls fixes each
            ''' column's ordinal, which the positional add overload relies on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element writes this column as a child element when the table is
                ' written to XML.
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnMarketValueSC = New Global.System.Data.DataColumn("MarketValueSC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New Global.System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnAvgCost = New Global.System.Data.DataColumn("AvgCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAvgCost)
                Me.columnAvgCostSC = New Global.System.Data.DataColumn("AvgCostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAvgCostSC)
                Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                Me.columnUnGnL = New Global.System.Data.DataColumn("UnGnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnGnL)
                Me.columnTTrade = New Global.System.Data.DataColumn("TTrade", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTTrade)
                Me.columnPurchaseYTM = New Global.System.Data.DataColumn("PurchaseYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnValueYTM = New Global.System.Data.DataColumn("ValueYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueYTM)
                Me.columnAccruedInterest = New Global.System.Data.DataColumn("AccruedInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnTenor = New Global.System.Data.DataColumn("Tenor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTenor)
                Me.columnPVBP = New Global.System.Data.DataColumn("PVBP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPVBP)
                Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                ' Columns marked AllowDBNull false throw on add or update when left null, so
                ' callers must supply MaturityDate, qFundCode, UnitFaceValue, the cost fields,
                ' both YTM values, AccruedInterest and PurchaseDate.
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' Strings longer than the MaxLength set on a column are rejected when assigned;
                ' here qFundCode allows 15 characters, FundName 350 and FundCurrency 3.
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundName.MaxLength = 350
                Me.columnUnitFaceValue.AllowDBNull = false
                ' ReadOnly columns can be given values when a row is filled, but changing them
                ' later on a row that is already in the table throws.
                Me.columnMarketValueSC.ReadOnly = true
                Me.columnMarketValueFC.ReadOnly = true
                Me.columnCostFC.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnAvgCost.ReadOnly = true
                Me.columnAvgCostSC.ReadOnly = true
                Me.columnPrice.ReadOnly = true
                Me.columnUnGnL.ReadOnly = true
                Me.columnTTrade.ReadOnly = true
                Me.columnPurchaseYTM.AllowDBNull = false
                Me.columnValueYTM.AllowDBNull = false
                Me.columnAccruedInterest.AllowDBNull = false
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnTenor.ReadOnly = true
                Me.columnPVBP.ReadOnly = true
                Me.columnFundCurrency.MaxLength = 3
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with this table's schema; it joins the table only once
            ''' it is passed to Addsp_GetBndMstStockViewRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetBndMstStockViewRow() As sp_GetBndMstStockViewRow
                Return CType(Me.NewRow,sp_GetBndMstStockViewRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this hook, which is why every row made by this table is of the
            ''' typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_GetBndMstStockViewRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class it holds, so typed row arrays and views are
            ''' created with the correct element type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GetBndMstStockViewRow)
            End Function
            
            ''' <summary>
            ''' The base method runs first so the untyped RowChanged event fires before the typed
            ''' one; the typed event is skipped when no handler is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GetBndMstStockViewRowChangedEvent) Is Nothing) Then
                    ' The cast relies on the row coming from NewRowFromBuilder; e.Action passes on
                    ' whether the row was added, changed, committed or rolled back.
                    RaiseEvent sp_GetBndMstStockViewRowChanged(Me, New sp_GetBndMstStockViewRowChangeEvent(CType(e.Row,sp_GetBndMstStockViewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is applied, so a handler that throws here stops the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetBndMstStockViewRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetBndMstStockViewRowChanging(Me, New sp_GetBndMstStockViewRowChangeEvent(CType(e.Row,sp_GetBndMstStockViewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after deletion; the row is then in the Deleted state, so reading its current
            ''' values throws, while original values can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetBndMstStockViewRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetBndMstStockViewRowDeleted(Me, New sp_GetBndMstStockViewRowChangeEvent(CType(e.Row,sp_GetBndMstStockViewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before deletion, so handlers can still read the row's current values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetBndMstStockViewRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetBndMstStockViewRowDeleting(Me, New sp_GetBndMstStockViewRowChangeEvent(CType(e.Row,sp_GetBndMstStockViewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that change at once, so the removal is not
            ''' kept as a pending deletion to send back to a database.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetBndMstStockViewRow(ByVal row As sp_GetBndMstStockViewRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table: a sequence that allows any inline XSD
            ''' content followed by diffgram data, plus fixed attributes naming the dataset
            ''' namespace and the table type, and it registers the dataset schema in xs if no
            ''' matching copy is already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset instance is needed only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProBndBo = New DsProBndBo()
                ' The first wildcard accepts any number of elements from the XML Schema namespace,
                ' including none, for an inline schema; lax processing validates them only when a
                ' definition is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard takes the diffgram payload; MaxOccurs is left at its
                ' default, so exactly one such element is expected.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixing the namespace attribute to the dataset's namespace lets a reader match
                ' the table to the dataset schema added below.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetBndMstStockViewDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema's TargetNamespace decides whether xs may already hold an
                ' equivalent schema.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs has schemas in that namespace, each one is written out and compared to
                ' the dataset schema as bytes, so the same schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Only schemas registered under the same target namespace are candidates
                        ' for a match.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clearing s2 before each write keeps the bytes of an earlier
                            ' candidate from mixing into the next comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter; the byte loop runs only for
                            ' candidates of matching size.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream and the loop stops at
                                ' the end of s1 or right after a differing pair; for two four-byte
                                ' schemas that differ at the second byte, the loop stops at
                                ' position 2.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned without adding anything; a stop at position 2 out of 4
                                ' moves on to the next candidate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every path out of the loop, including the
                        ' early Return.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema in this namespace or no candidate matched; the
                ' dataset schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_ECLUpdateMstSPPIDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_ECLUpdateMstSPPIRow)
            
            ''' <summary>
            ''' The table name is set before initialization so the columns and the XML mapping are
            ''' built under that name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_ECLUpdateMstSPPI"
                ' BeginInit and EndInit bracket the setup, so work that depends on the finished
                ' schema waits until EndInit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but no columns or rows;
            ''' table.DataSet must not be Nothing, or the comparisons below throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' dataset's values, so a table that shares the dataset's setting keeps following
                ' the dataset.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, whatever the dataset's values.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the schema and data from the serialized form; InitVars
            ''' then binds the column fields to the restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Same as Rows.Count; Browsable(false) hides it from designer property grids.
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
            ''' Gives typed access by position; an index outside 0 to Count - 1 throws from the Rows
            ''' collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_ECLUpdateMstSPPIRow
                Get
                    Return CType(Me.Rows(index),sp_ECLUpdateMstSPPIRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Table-level events carrying typed rows; handlers attached here get the row already
            ''' cast, together with the action taken.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ECLUpdateMstSPPIRowChanging As sp_ECLUpdateMstSPPIRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ECLUpdateMstSPPIRowChanged As sp_ECLUpdateMstSPPIRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ECLUpdateMstSPPIRowDeleting As sp_ECLUpdateMstSPPIRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ECLUpdateMstSPPIRowDeleted As sp_ECLUpdateMstSPPIRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a typed row that the caller built; the row must be detached and must come from
            ''' this table's NewRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_ECLUpdateMstSPPIRow(ByVal row As sp_ECLUpdateMstSPPIRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Takes no values, so the new row starts with each column's default value or DBNull
            ''' and is filled through its own properties later.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_ECLUpdateMstSPPIRow() As sp_ECLUpdateMstSPPIRow
                Dim rowsp_ECLUpdateMstSPPIRow As sp_ECLUpdateMstSPPIRow = CType(Me.NewRow,sp_ECLUpdateMstSPPIRow)
                ' New Object(-1) makes a zero-length array, so assigning it to ItemArray sets no
                ' column.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowsp_ECLUpdateMstSPPIRow.ItemArray = columnValuesArray
                ' Rows.Add enforces the table's constraints and raises the row events, as in the
                ' other add overloads.
                Me.Rows.Add(rowsp_ECLUpdateMstSPPIRow)
                Return rowsp_ECLUpdateMstSPPIRow
            End Function
            
        End Class
        
    End Class
    
End Namespace
