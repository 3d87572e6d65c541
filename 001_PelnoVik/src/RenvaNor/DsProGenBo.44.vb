' Holds typed tables inside the DsProGenBo DataSet. The first table holds currency-check results:
' fund and stock currency codes, a pass flag, a message and an FX source. The second table holds
' wide position rows. Each table keeps private DataColumn fields, which InitClass fills when it
' builds the columns and InitVars rebinds by name after cloning or deserialization, and returns
' them through read-only Column properties. The row-event overrides call the base handler first
' and then raise a typed event. GetTypedTableSchema describes a table for XML serialization and
' adds the DataSet schema to the caller's schema set only when no byte-identical copy is already
' there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class sp_EodExchangeCheckDataTable
            Inherits System.Data.TypedTableBase(Of sp_EodExchangeCheckRow)
            
            ''' <summary>
            ''' Returns the cached column reference, which InitClass or InitVars sets; before either
            ''' has run the field is still Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PassFlagColumn() As System.Data.DataColumn
                Get
                    ' InitClass marks this column ReadOnly, so it can be set on a detached row
                    ' (for example through ItemArray), but changing it after the row is in the
                    ' table throws.
                    Return Me.columnPassFlag
                End Get
            End Property
            
            ''' <summary>
            ''' InitClass makes this column both ReadOnly and limited to 130 characters, so callers
            ''' get those limits with the reference.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MessageColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMessage
                End Get
            End Property
            
            ''' <summary>
            ''' FXSource is typed Short, so any value written through this column must fit in a
            ''' 16-bit signed integer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FXSourceColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFXSource
                End Get
            End Property
            
            ''' <summary>
            ''' Reads Rows.Count on every call, so it follows adds and removes at once; rows marked
            ''' Deleted stay in Rows and are counted until changes are accepted. Browsable(false)
            ''' keeps it out of designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes Rows directly, so an index below zero or at Count or above throws. The cast
            ''' cannot fail because NewRowFromBuilder creates every row of this table as
            ''' sp_EodExchangeCheckRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodExchangeCheckRow
                Get
                    Return CType(Me.Rows(index),sp_EodExchangeCheckRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed row events are raised only by the On* overrides further down, each
            ''' after the matching base DataTable handler, and they pass the row already cast to
            ''' sp_EodExchangeCheckRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodExchangeCheckRowChanging As sp_EodExchangeCheckRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodExchangeCheckRowChanged As sp_EodExchangeCheckRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodExchangeCheckRowDeleting As sp_EodExchangeCheckRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodExchangeCheckRowDeleted As sp_EodExchangeCheckRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodExchangeCheckRow(ByVal row As sp_EodExchangeCheckRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodExchangeCheckRow(ByVal FundCurrency As String, ByVal StockCurrency As String, ByVal PassFlag As Integer, ByVal Message As String, ByVal FXSource As Short) As sp_EodExchangeCheckRow
                ' NewRow goes through NewRowFromBuilder, so the cast is to this table's own row
                ' type; the row stays detached until Rows.Add.
                Dim rowsp_EodExchangeCheckRow As sp_EodExchangeCheckRow = CType(Me.NewRow,sp_EodExchangeCheckRow)
                ' The array order must match the column order that InitClass uses: FundCurrency,
                ' StockCurrency, PassFlag, Message, FXSource. A change to one order needs the same
                ' change to the other.
                Dim columnValuesArray() As Object = New Object() {FundCurrency, StockCurrency, PassFlag, Message, FXSource}
                ' ItemArray applies the column rules while the row is still detached. For example,
                ' ("USD", "EUR", 1, "ok", 2) is accepted, but a four-letter fund code fails the
                ' MaxLength of 3 and nothing is added.
                rowsp_EodExchangeCheckRow.ItemArray = columnValuesArray
                ' Adding the row raises RowChanging and RowChanged, so the typed Changing and
                ' Changed events fire before this method returns.
                Me.Rows.Add(rowsp_EodExchangeCheckRow)
                Return rowsp_EodExchangeCheckRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance, so the cast to this table
                ' type holds.
                Dim cln As sp_EodExchangeCheckDataTable = CType(MyBase.Clone,sp_EodExchangeCheckDataTable)
                ' The copy's cached column fields must point at the copy's own DataColumn objects.
                ' InitVars looks them up again by name so the typed properties of the clone do not
                ' return the source table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base DataTable calls this when it needs a new empty table of the same kind,
                ' for example during Clone.
                Return New sp_EodExchangeCheckDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnMessage = MyBase.Columns("Message")
                Me.columnFXSource = MyBase.Columns("FXSource")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls sets the column ordinals, and the ItemArray
                ' in Addsp_EodExchangeCheckRow depends on those ordinals.
                Me.columnFundCurrency = New System.Data.DataColumn("FundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnStockCurrency = New System.Data.DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnPassFlag = New System.Data.DataColumn("PassFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnMessage = New System.Data.DataColumn("Message", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMessage)
                Me.columnFXSource = New System.Data.DataColumn("FXSource", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFXSource)
                ' A MaxLength of 3 makes a longer currency string throw when it is assigned,
                ' instead of being cut short.
                Me.columnFundCurrency.MaxLength = 3
                Me.columnStockCurrency.MaxLength = 3
                ' PassFlag and Message are ReadOnly, so once a row is in the table they keep the
                ' values it was added with.
                Me.columnPassFlag.ReadOnly = true
                Me.columnMessage.ReadOnly = true
                Me.columnMessage.MaxLength = 130
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodExchangeCheckRow() As sp_EodExchangeCheckRow
                ' Returns a detached row with default values; it is not part of the table until it
                ' is passed to Addsp_EodExchangeCheckRow.
                Return CType(Me.NewRow,sp_EodExchangeCheckRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Every row creation by NewRow comes here, and this is what makes the casts
                ' elsewhere in the class valid.
                Return New sp_EodExchangeCheckRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base table uses this type when it needs typed row arrays, such as the
                ' results of Select.
                Return GetType(sp_EodExchangeCheckRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so the plain RowChanged handlers see the change
                ' before the typed ones. The check on the hidden event field skips building the
                ' event arguments when no typed handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_EodExchangeCheckRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EodExchangeCheckRowChanged(Me, New sp_EodExchangeCheckRowChangeEvent(CType(e.Row,sp_EodExchangeCheckRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Changing fires before the value is stored, so an exception thrown by a typed
                ' handler here propagates and stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EodExchangeCheckRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodExchangeCheckRowChanging(Me, New sp_EodExchangeCheckRowChangeEvent(CType(e.Row,sp_EodExchangeCheckRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Deleted fires after the row has been marked deleted, so handlers should not read
                ' its current values, which are no longer available.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EodExchangeCheckRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodExchangeCheckRowDeleted(Me, New sp_EodExchangeCheckRowChangeEvent(CType(e.Row,sp_EodExchangeCheckRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Deleting fires while the row's values can still be read, which is the place for
                ' handlers that need the data of the row about to go.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EodExchangeCheckRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodExchangeCheckRowDeleting(Me, New sp_EodExchangeCheckRowChangeEvent(CType(e.Row,sp_EodExchangeCheckRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodExchangeCheckRow(ByVal row As sp_EodExchangeCheckRow)
                ' Rows.Remove takes the row out at once and does not leave it in the Deleted
                ' state. A later update therefore has no record of the removal, unlike calling
                ' Delete on the row.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenBo is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_EodExchangeCheckDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs already holds schemas for the same target namespace, each one is compared
                ' with the DataSet schema before anything is added, so an identical schema is
                ' never registered twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written into s1 once; each candidate in the set is
                        ' then written into s2 for a byte comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 so that one stream can be reused for each
                            ' candidate without leftover bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized lengths cannot match, so the byte
                            ' loop runs only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams together and stops at the end or at the first
                                ' different byte. For two 500-byte streams that match, the
                                ' position ends at 500, which equals the length. If they differ at
                                ' byte 120, the position ends at 121 and the next candidate is
                                ' tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already registered and the type is returned without calling
                                ' xs.Add.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit: the early Return,
                        ' the normal end of the loop, and an exception.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched byte for byte, so
                ' the DataSet schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentUTFHoldingDataTable
            Inherits System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow)
            
            ''' <summary>
            ''' Each of these fields caches the DataColumn of the same name, and properties such as
            ''' qMasterFlagColumn return the field unchanged.
            ''' </summary>
            Private columnqMasterFlag As System.Data.DataColumn
            
            Private columnHistoryDate As System.Data.DataColumn
            
            Private columnqMasterID As System.Data.DataColumn
            
            Private columnqProductType As System.Data.DataColumn
            
            Private columnPurchaseDate As System.Data.DataColumn
            
            Private columnMarketValueDate As System.Data.DataColumn
            
            Private columnMaturityDate As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnqStockCode As System.Data.DataColumn
            
            Private columnParcelID As System.Data.DataColumn
            
            Private columnUnitFaceValue As System.Data.DataColumn
            
            Private columnCostSC As System.Data.DataColumn
            
            Private columnCostFC As System.Data.DataColumn
            
            Private columnDevCostFC As System.Data.DataColumn
            
            Private columnStatus As System.Data.DataColumn
            
            Private columnBookValue As System.Data.DataColumn
            
            Private columnBookValue1Int As System.Data.DataColumn
            
            Private columnMarketValueSC As System.Data.DataColumn
            
            Private columnMarketValueFC As System.Data.DataColumn
            
            Private columnRefMarketValueFC As System.Data.DataColumn
            
            Private columnLastMarketValue As System.Data.DataColumn
            
            Private columnExchgRate As System.Data.DataColumn
            
            Private columnUnrealisedGainsStock As System.Data.DataColumn
            
            Private columnDRGainsStock As System.Data.DataColumn
            
            Private columnCRGainsStock As System.Data.DataColumn
            
            Private columnUnrealisedGainsExchg As System.Data.DataColumn
            
            Private columnDRGainsExchg As System.Data.DataColumn
            
            Private columnCRGainsExchg As System.Data.DataColumn
            
            Private columnTIncome As System.Data.DataColumn
            
            Private columnTRealisedGain As System.Data.DataColumn
            
            Private columnTRealisedGainFX As System.Data.DataColumn
            
            Private columnTUnrealisedGainsStock As System.Data.DataColumn
            
            Private columnTUnrealisedGainsExchg As System.Data.DataColumn
            
            Private columnValGains As System.Data.DataColumn
            
            Private columnCheckValReturn As System.Data.DataColumn
            
            Private columnRatio As System.Data.DataColumn
            
            Private columnPriceCurr As System.Data.DataColumn
            
            Private columnPurchaseYTM As System.Data.DataColumn
            
            Private columnValueYTM As System.Data.DataColumn
            
            Private columnAccruedInterest As System.Data.DataColumn
            
            Private columnDRAccruedInt As System.Data.DataColumn
            
            Private columnCRAccruedInt As System.Data.DataColumn
            
            Private columnAmortAccreation As System.Data.DataColumn
            
            Private columnDRAmortAccre As System.Data.DataColumn
            
            Private columnCRAmortAccre As System.Data.DataColumn
            
            Private columnDiminution As System.Data.DataColumn
            
            Private columnDRDiminution As System.Data.DataColumn
            
            Private columnCRDiminution As System.Data.DataColumn
            
            Private columnqBankAccNo As System.Data.DataColumn
            
            Private columnqIntSector As System.Data.DataColumn
            
            Private columnqRank As System.Data.DataColumn
            
            Private columnBoard As System.Data.DataColumn
            
            Private columnCloseCycle As System.Data.DataColumn
            
            Private columnLCD As System.Data.DataColumn
            
            Private columnNCD As System.Data.DataColumn
            
            Private columnBndCalc_c As System.Data.DataColumn
            
            Private columnExFaceValue As System.Data.DataColumn
            
            Private columnExPreAcq As System.Data.DataColumn
            
            Private columnExPreAcqSC As System.Data.DataColumn
            
            Private columnPreAcqSC As System.Data.DataColumn
            
            Private columnTestValue As System.Data.DataColumn
            
            Private columnvaHedgeTagKey As System.Data.DataColumn
            
            Private columniMultiEvtFlag As System.Data.DataColumn
            
            Private columnfPriceMultiple As System.Data.DataColumn
            
            Private columnfRefPrice As System.Data.DataColumn
            
            Private columniDelta As System.Data.DataColumn
            
            Private columnValFlag As System.Data.DataColumn
            
            Private columnDuration As System.Data.DataColumn
            
            Private columnMaturityProfit As System.Data.DataColumn
            
            Private columnFoFV As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name must be set before the columns are built so that the table is
                ' known by this name from the start.
                MyBase.New
                Me.TableName = "pvLorvoVexPositionMstHstSelectCurrentUTFHolding"
                ' InitClass runs between BeginInit and EndInit so that the columns are built
                ' within one initialization pass of the table.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Otherwise the new table keeps the default and
                ' does not pin a value that only repeats the DataSet's.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two culture objects with the same
                ' name, such as "en-US", count as equal and are not copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied in every case, whatever the DataSet's
                ' values are.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                ' The base constructor rebuilds the table from the serialized info. InitVars comes
                ' after it so that any lookup of columns by name finds the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached reference that was set while the table was initialized, so
            ''' reading it costs no lookup by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Using this column object in row indexers or event checks avoids retyping the column
            ''' name as a string.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' The returned DataColumn can index any row of this table directly, as in
            ''' row(table.ParcelIDColumn), which skips the lookup by name on each access.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other Column properties, it gives back the same object on every call for as
            ''' long as the field is not reassigned by initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
