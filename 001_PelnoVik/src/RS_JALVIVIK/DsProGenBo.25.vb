' Defines, inside the DsProGenBo dataset, typed tables for result rows: one with four columns (a
' stock code, a source number, a pass flag and a message) and one with many position and valuation
' columns. The public constructor builds each table's columns once through InitClass, and copies
' made by Clone or by deserialization point the cached column fields back at their own columns
' through InitVars, by name. Row inserts, changes and deletions pass through the DataTable
' notification overrides, which run the base handling first and then raise matching typed events.
' GetTypedTableSchema gives XML serialization the table's schema type and adds the dataset schema
' to the caller's schema set only when no byte-identical copy is found there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        ''' <summary>
        ''' Typed table over rows of sp_EodPriceCheckBNDRow; the XmlSchemaProvider attribute makes
        ''' XML serialization call GetTypedTableSchema instead of inferring a schema from the class
        ''' members.
        ''' </summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_EodPriceCheckBNDDataTable
            Inherits TypedTableBase(Of sp_EodPriceCheckBNDRow)
            
            ''' <summary>
            ''' Cached column references, filled by InitClass in a new table or by InitVars in a
            ''' clone or deserialized table, and handed out by the matching ...Column properties;
            ''' they stay Nothing until one of those runs.
            ''' </summary>
            Private columnqStockCode As DataColumn
            
            Private columnBNDSource As DataColumn
            
            ''' <summary>
            ''' Integer column that InitClass marks read-only, so it cannot be reassigned once a row
            ''' is attached.
            ''' </summary>
            Private columnPassFlag As DataColumn
            
            ''' <summary>
            ''' String column that InitClass marks read-only and limits to 130 characters.
            ''' </summary>
            Private columnMessage As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The name is set before InitClass adds any columns.
                Me.TableName = "sp_EodPriceCheckBND"
                ' BeginInit and EndInit put the table in initialization mode while InitClass adds
                ' the columns and sets their rules, and then apply that setup as one step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                ' Copies table-level settings from an existing table but builds no columns, so the
                ' column fields stay Nothing here.
                Me.TableName = table.TableName
                ' The table must belong to a DataSet, because each check reads table.DataSet. A
                ' setting is copied only when it differs from the dataset's value, so settings
                ' that only follow the dataset keep following it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString text, which is the culture name, not by
                ' object identity.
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
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the columns from the serialized data. InitVars
                ' then binds the cached fields to those restored columns, because InitClass does
                ' not run on this path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    ' Returns the field that InitClass or InitVars set, not a fresh lookup in
                    ' Columns.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BNDSourceColumn() As DataColumn
                Get
                    Return Me.columnBNDSource
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PassFlagColumn() As DataColumn
                Get
                    Return Me.columnPassFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MessageColumn() As DataColumn
                Get
                    Return Me.columnMessage
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' This is Rows.Count, so rows marked Deleted but not yet accepted are still
                    ' counted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodPriceCheckBNDRow
                Get
                    ' Casts the untyped row. An index outside 0 to Count-1 makes Rows throw before
                    ' the cast.
                    Return CType(Me.Rows(index),sp_EodPriceCheckBNDRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events below are raised only from the matching On... overrides, and
            ''' only when a handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckBNDRowChanging As sp_EodPriceCheckBNDRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckBNDRowChanged As sp_EodPriceCheckBNDRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckBNDRowDeleting As sp_EodPriceCheckBNDRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckBNDRowDeleted As sp_EodPriceCheckBNDRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodPriceCheckBNDRow(ByVal row As sp_EodPriceCheckBNDRow)
                ' The row must come from this table's Newsp_EodPriceCheckBNDRow and must not
                ' already be in a table, or Rows.Add throws.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodPriceCheckBNDRow(ByVal qStockCode As String, ByVal BNDSource As Short, ByVal PassFlag As Integer, ByVal Message As String) As sp_EodPriceCheckBNDRow
                ' NewRow goes through NewRowFromBuilder, so the CType to the typed row succeeds.
                Dim rowsp_EodPriceCheckBNDRow As sp_EodPriceCheckBNDRow = CType(Me.NewRow,sp_EodPriceCheckBNDRow)
                ' Values follow the column order set in InitClass. For example, ("X1", 2, 1,
                ' "done") fills qStockCode, BNDSource, PassFlag and Message in that order, and the
                ' row is appended and returned so the caller keeps a reference to it.
                Dim columnValuesArray() As Object = New Object() {qStockCode, BNDSource, PassFlag, Message}
                rowsp_EodPriceCheckBNDRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_EodPriceCheckBNDRow)
                Return rowsp_EodPriceCheckBNDRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a new instance of this class, made through
                ' CreateInstance.
                Dim cln As sp_EodPriceCheckBNDDataTable = CType(MyBase.Clone,sp_EodPriceCheckBNDDataTable)
                ' Rebinds the clone's cached fields to the clone's own columns, so its ...Column
                ' properties do not point at this table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone and Copy call this so that they produce this typed class and not
                ' a plain DataTable.
                Return New sp_EodPriceCheckBNDDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by name. A name not in Columns gives Nothing, and the
                ' matching property then returns Nothing.
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnBNDSource = MyBase.Columns("BNDSource")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnMessage = MyBase.Columns("Message")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Add calls sets the column order that ItemArray and the
                ' four-value Add overload depend on.
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnBNDSource = New DataColumn("BNDSource", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBNDSource)
                Me.columnPassFlag = New DataColumn("PassFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnMessage = New DataColumn("Message", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMessage)
                ' qStockCode must have a value and may hold at most 50 characters. A longer string
                ' is rejected when it is assigned.
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' BNDSource must have a value, but unlike qStockCode it has no length limit
                ' because it is numeric.
                Me.columnBNDSource.AllowDBNull = false
                ' PassFlag and Message are read-only, so assigning them on a row already in the
                ' table throws.
                Me.columnPassFlag.ReadOnly = true
                Me.columnMessage.ReadOnly = true
                Me.columnMessage.MaxLength = 130
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodPriceCheckBNDRow() As sp_EodPriceCheckBNDRow
                ' Returns a detached row with this table's columns. It stays out of Rows until it
                ' is passed to Addsp_EodPriceCheckBNDRow.
                Return CType(Me.NewRow,sp_EodPriceCheckBNDRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable.NewRow calls this hook, which is why every row this table creates is
                ' the typed row class.
                Return New sp_EodPriceCheckBNDRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to use when it builds arrays of this table's
                ' rows.
                Return GetType(sp_EodPriceCheckBNDRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base notification runs first. The null check skips building typed event
                ' arguments when no handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_EodPriceCheckBNDRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckBNDRowChanged(Me, New sp_EodPriceCheckBNDRowChangeEvent(CType(e.Row,sp_EodPriceCheckBNDRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Fires before a change is committed, so a handler sees the row before the new
                ' values take effect.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EodPriceCheckBNDRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckBNDRowChanging(Me, New sp_EodPriceCheckBNDRowChangeEvent(CType(e.Row,sp_EodPriceCheckBNDRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Fires after deletion, when the row is already in the Deleted state.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EodPriceCheckBNDRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckBNDRowDeleted(Me, New sp_EodPriceCheckBNDRowChangeEvent(CType(e.Row,sp_EodPriceCheckBNDRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before deletion, while the row's current values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EodPriceCheckBNDRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckBNDRowDeleting(Me, New sp_EodPriceCheckBNDRowChangeEvent(CType(e.Row,sp_EodPriceCheckBNDRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodPriceCheckBNDRow(ByVal row As sp_EodPriceCheckBNDRow)
                ' Rows.Remove takes the row out of the table at once instead of marking it
                ' Deleted, so no pending deletion is left to send to a database.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The complex type returned here describes the table element. Its content is the
                ' sequence built below.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset supplies both the dataset schema and the namespace used for the
                ' fixed attribute.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard allows any number of elements from the XML Schema namespace,
                ' from none upward, with lax validation.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires one element from the diffgram namespace. MaxOccurs
                ' is left at its default of one.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the dataset namespace and this table's class name in the
                ' schema type.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_EodPriceCheckBNDDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is added to xs only when no identical schema is already there
                ' under its target namespace.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Each candidate schema and the dataset schema are written to memory streams
                    ' so they can be compared byte by byte.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written, so one stream serves
                            ' the whole loop.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length are skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads paired bytes until s1 reaches its end or a pair differs.
                                ' With identical 3-byte streams the loop reads all 3 bytes and
                                ' stops at position 3, which equals the length, so type is
                                ' returned. If the second bytes differ, it stops at position 2 and
                                ' the candidate is passed over.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the existing schema
                                ' is kept and dsSchema is not added again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams even when the method returns from
                        ' inside the comparison loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema shares the target namespace or no candidate matched byte
                ' for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionMstHstSelectPerfAttrDataDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectPerfAttrDataRow)
            
            ''' <summary>
            ''' Cached column references for the position table, set by InitClass or InitVars and
            ''' returned by the matching ...Column properties.
            ''' </summary>
            Private columnqMasterFlag As DataColumn
            
            Private columnHistoryDate As DataColumn
            
            Private columnqMasterID As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnPurchaseDate As DataColumn
            
            Private columnMarketValueDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnParcelID As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnDevCostFC As DataColumn
            
            Private columnStatus As DataColumn
            
            Private columnBookValue As DataColumn
            
            Private columnBookValue1Int As DataColumn
            
            Private columnMarketValueSC As DataColumn
            
            Private columnMarketValueFC As DataColumn
            
            Private columnRefMarketValueFC As DataColumn
            
            Private columnLastMarketValue As DataColumn
            
            Private columnExchgRate As DataColumn
            
            Private columnUnrealisedGainsStock As DataColumn
            
            Private columnDRGainsStock As DataColumn
            
            Private columnCRGainsStock As DataColumn
            
            Private columnUnrealisedGainsExchg As DataColumn
            
            Private columnDRGainsExchg As DataColumn
            
            Private columnCRGainsExchg As DataColumn
            
            Private columnTIncome As DataColumn
            
            Private columnTRealisedGain As DataColumn
            
            Private columnTRealisedGainFX As DataColumn
            
            Private columnTUnrealisedGainsStock As DataColumn
            
            Private columnTUnrealisedGainsExchg As DataColumn
            
            Private columnValGains As DataColumn
            
            Private columnCheckValReturn As DataColumn
            
            Private columnRatio As DataColumn
            
            Private columnPriceCurr As DataColumn
            
            Private columnPurchaseYTM As DataColumn
            
            Private columnValueYTM As DataColumn
            
            Private columnAccruedInterest As DataColumn
            
            Private columnDRAccruedInt As DataColumn
            
            Private columnCRAccruedInt As DataColumn
            
            Private columnAmortAccreation As DataColumn
            
            Private columnDRAmortAccre As DataColumn
            
            Private columnCRAmortAccre As DataColumn
            
            Private columnDiminution As DataColumn
            
            Private columnDRDiminution As DataColumn
            
            Private columnCRDiminution As DataColumn
            
            Private columnqBankAccNo As DataColumn
            
            Private columnqIntSector As DataColumn
            
            Private columnqRank As DataColumn
            
            Private columnBoard As DataColumn
            
            Private columnCloseCycle As DataColumn
            
            Private columnLCD As DataColumn
            
            Private columnNCD As DataColumn
            
            Private columnBndCalc_c As DataColumn
            
            Private columnExFaceValue As DataColumn
            
            Private columnExPreAcq As DataColumn
            
            Private columnExPreAcqSC As DataColumn
            
            Private columnPreAcqSC As DataColumn
            
            Private columnTestValue As DataColumn
            
            Private columnvaHedgeTagKey As DataColumn
            
            Private columniMultiEvtFlag As DataColumn
            
            Private columnfPriceMultiple As DataColumn
            
            Private columnfRefPrice As DataColumn
            
            Private columniDelta As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnqIndexBenchmark As DataColumn
            
            Private columnqKLSESector As DataColumn
            
            Private columnqAssetClass As DataColumn
            
            Private columnqCompanyID As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' This name is set before InitClass adds the columns, inside the same BeginInit
                ' and EndInit bracket as in the smaller table.
                Me.TableName = "pLorvoVexPositionMstHstSelectPerfAttrData"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies only table-level settings from a table that belongs to a DataSet. Columns
                ' and cached fields are not set here.
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' As in the other table, Locale is copied only when its culture name differs from
                ' the dataset's.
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
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the columns from serialized data, and InitVars
                ' rebinds the cached fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As DataColumn
                Get
                    ' Returns the cached field, which is Nothing until InitClass or InitVars has
                    ' run.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
