' Defines strongly typed DataTable classes nested in the DsProGenBo DataSet: one table whose rows
' hold a history date, fund and stock codes, three decimal amounts and a master ID, and a much
' wider holding table. Each table keeps a private DataColumn field per column. InitClass creates
' and constrains the columns of a new table, InitVars rebinds the fields by name after cloning or
' deserialization, and the Column properties expose those fields. NewRowFromBuilder makes the
' table produce typed rows, which the casts in Item, the add methods and the row events rely on.
' With Option Strict Off, implicit narrowing conversions and late binding compile anywhere in the
' file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectCurCorpDataTable
        Inherits System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectCurCorpRow)
        
        ''' <summary>
        ''' Each Column property returns the field that InitClass filled for a new table or InitVars
        ''' filled for a clone or deserialized copy. Callers can use these references instead of
        ''' name strings when reading rows or building filters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
            Get
                ' A table built through the parameterless path returns the column created in
                ' InitClass, so the reference stays valid while that column stays in the table.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As System.Data.DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As System.Data.DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As System.Data.DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides Count from designer property grids. The value is simply the
        ''' number of rows in Rows, including rows marked Deleted but not yet accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts rows in the collection, so rows removed through
                ' RemovepLorvoVexPositionMstHstSelectCurCorpRow are no longer included.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectCurCorpRow
            Get
                ' An index outside 0 to Count - 1 throws from the Rows indexer. The cast always
                ' succeeds because NewRowFromBuilder only creates the typed row class.
                Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectCurCorpRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror DataTable's RowChanging, RowChanged, RowDeleting and
        ''' RowDeleted. The On... overrides below raise them with the row already cast to the typed
        ''' class.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectCurCorpRowChanging As pLorvoVexPositionMstHstSelectCurCorpRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectCurCorpRowChanged As pLorvoVexPositionMstHstSelectCurCorpRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectCurCorpRowDeleting As pLorvoVexPositionMstHstSelectCurCorpRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectCurCorpRowDeleted As pLorvoVexPositionMstHstSelectCurCorpRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexPositionMstHstSelectCurCorpRow(ByVal row As pLorvoVexPositionMstHstSelectCurCorpRow)
            ' The row must be detached, typically from NewpLorvoVexPositionMstHstSelectCurCorpRow.
            ' DataRowCollection.Add throws if the row already belongs to this or another table,
            ' and it enforces the AllowDBNull and MaxLength rules that InitClass set.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexPositionMstHstSelectCurCorpRow(ByVal HistoryDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal qMasterID As String) As pLorvoVexPositionMstHstSelectCurCorpRow
            Dim rowpLorvoVexPositionMstHstSelectCurCorpRow As pLorvoVexPositionMstHstSelectCurCorpRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectCurCorpRow)
            ' Values are assigned by position, so this array order must match the column order in
            ' InitClass: HistoryDate, qFundCode, qStockCode, UnitFaceValue, CostSC, CostFC,
            ' qMasterID. For example, (d, "F01", "S01", 100D, 98.5D, 97.2D, "M1") puts 98.5 in
            ' CostSC and 97.2 in CostFC. Swapping arguments of the same type gives no error.
            Dim columnValuesArray() As Object = New Object() {HistoryDate, qFundCode, qStockCode, UnitFaceValue, CostSC, CostFC, qMasterID}
            ' Setting ItemArray converts and checks each value against its column, so a qFundCode
            ' longer than 15 characters throws here, before the row reaches the table.
            rowpLorvoVexPositionMstHstSelectCurCorpRow.ItemArray = columnValuesArray
            ' Adding makes the row part of the table with RowState Added and fires the Changing
            ' and Changed events through the overrides below.
            Me.Rows.Add(rowpLorvoVexPositionMstHstSelectCurCorpRow)
            Return rowpLorvoVexPositionMstHstSelectCurCorpRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base Clone builds the new table through CreateInstance and copies the schema,
            ' but not the rows.
            Dim cln As pLorvoVexPositionMstHstSelectCurCorpDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectCurCorpDataTable)
            ' Rebinds the column fields to the clone's own DataColumn objects. Without this step,
            ' the clone's Column properties would not refer to the columns the clone actually
            ' holds.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' Used by the base Clone and Copy machinery whenever a fresh table of this exact type
            ' is needed.
            Return New pLorvoVexPositionMstHstSelectCurCorpDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each column is looked up by name. If a column with that name is missing, the indexer
            ' returns Nothing, and the matching Column property then returns Nothing as well.
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnCostSC = MyBase.Columns("CostSC")
            Me.columnCostFC = MyBase.Columns("CostFC")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, and the positional ItemArray in the add function
            ' depends on it. Inserting or reordering columns here means changing that array too.
            Me.columnHistoryDate = New System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnUnitFaceValue = New System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnCostSC = New System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnCostFC = New System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnqMasterID = New System.Data.DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            ' Every column rejects DBNull, so a row cannot be added while any value is unset. Fill
            ' all seven values before calling Rows.Add.
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            ' String lengths are capped: qFundCode at 15, qStockCode at 50 and qMasterID at 100
            ' characters. Assigning a longer string throws an ArgumentException rather than
            ' truncating the value.
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnUnitFaceValue.AllowDBNull = false
            Me.columnCostSC.AllowDBNull = false
            Me.columnCostFC.AllowDBNull = false
            Me.columnqMasterID.AllowDBNull = false
            Me.columnqMasterID.MaxLength = 100
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexPositionMstHstSelectCurCorpRow() As pLorvoVexPositionMstHstSelectCurCorpRow
            ' The row is created detached with the table's schema. It does not appear in Rows or
            ' Count until it is passed to an add method.
            Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectCurCorpRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' Makes NewRow build typed rows, which the casts in Item, the typed add method and
            ' NewpLorvoVexPositionMstHstSelectCurCorpRow depend on.
            Return New pLorvoVexPositionMstHstSelectCurCorpRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class it stores, so typed row arrays can be created.
            Return GetType(pLorvoVexPositionMstHstSelectCurCorpRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so the untyped RowChanged event fires before the typed
            ' one. The null check skips building the event argument when no handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.pLorvoVexPositionMstHstSelectCurCorpRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionMstHstSelectCurCorpRowChanged(Me, New pLorvoVexPositionMstHstSelectCurCorpRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectCurCorpRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Changing handlers run before the change is committed, so an exception thrown from a
            ' handler can stop the edit.
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexPositionMstHstSelectCurCorpRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionMstHstSelectCurCorpRowChanging(Me, New pLorvoVexPositionMstHstSelectCurCorpRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectCurCorpRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' After a deletion, the row's current values can no longer be read, so Deleted
            ' handlers should read only DataRowVersion.Original values or RowState.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexPositionMstHstSelectCurCorpRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionMstHstSelectCurCorpRowDeleted(Me, New pLorvoVexPositionMstHstSelectCurCorpRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectCurCorpRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised before the row is marked Deleted, while its current values are still
            ' readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexPositionMstHstSelectCurCorpRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionMstHstSelectCurCorpRowDeleting(Me, New pLorvoVexPositionMstHstSelectCurCorpRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectCurCorpRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexPositionMstHstSelectCurCorpRow(ByVal row As pLorvoVexPositionMstHstSelectCurCorpRow)
            ' Rows.Remove takes the row out of the collection entirely instead of marking it
            ' Deleted. Use the row's Delete method instead when the deletion must remain visible
            ' to an update.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' The returned type describes the table as a sequence of any elements from the XML
            ' Schema namespace (0 to unbounded) for an inline schema, followed by at least one
            ' element from the diffgram namespace carrying the data.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance supplies the namespace value and the full dataset
            ' schema referenced below.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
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
            ' The fixed namespace and tableTypeName attributes let a reader match the serialized
            ' element back to this dataset namespace and this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pLorvoVexPositionMstHstSelectCurCorpDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The dataset schema is added to the caller's set only if no identical schema is
            ' already registered under the same target namespace, so repeated calls do not
            ' register it twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once to s1. Each candidate is then
                    ' serialized to s2 and compared byte by byte.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Clears s2 so that each candidate is written into an empty stream and
                        ' compared from its first byte.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only same-length serializations are scanned. A 2048-byte dataset schema
                        ' against a 2050-byte candidate is skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The scan stops at the end of s1 or at the first pair of bytes that
                            ' differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts the candidate as already present, so
                            ' the type is returned without adding the schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both memory streams are closed on every exit path, including the early
                    ' return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is not in the set yet, or when no registered schema
            ' matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
        Inherits System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
        
        ''' <summary>
        ''' Each field holds the DataColumn for the column of the same name. The constructors and
        ''' InitVars set these fields, and the Column properties below expose them.
        ''' </summary>
        Private columnqMasterFlag As System.Data.DataColumn
        
        Private columnHistoryDate As System.Data.DataColumn
        
        Private columnParcelID As System.Data.DataColumn
        
        Private columnqMasterID As System.Data.DataColumn
        
        Private columnPurchaseDate As System.Data.DataColumn
        
        Private columnMarketValueDate As System.Data.DataColumn
        
        Private columnMaturityDate As System.Data.DataColumn
        
        Private columnqFundCode As System.Data.DataColumn
        
        Private columnFundName As System.Data.DataColumn
        
        Private columnqStockCode As System.Data.DataColumn
        
        Private columnUnitFaceValue As System.Data.DataColumn
        
        Private columnCostSC As System.Data.DataColumn
        
        Private columnCostFC As System.Data.DataColumn
        
        Private columnStatus As System.Data.DataColumn
        
        Private columnBookValue As System.Data.DataColumn
        
        Private columnBookValue1Int As System.Data.DataColumn
        
        Private columnMarketValueSC As System.Data.DataColumn
        
        Private columnMarketValueFC As System.Data.DataColumn
        
        Private columnLastMarketValue As System.Data.DataColumn
        
        Private columnAccruedInterest As System.Data.DataColumn
        
        Private columnLCD As System.Data.DataColumn
        
        Private columnNCD As System.Data.DataColumn
        
        Private columnUTFlag As System.Data.DataColumn
        
        Private columnPurchaseYTM As System.Data.DataColumn
        
        Private columnPriceCurr As System.Data.DataColumn
        
        Private columnFrequency As System.Data.DataColumn
        
        Private columnDayCountBasis As System.Data.DataColumn
        
        Private columnFixedRate As System.Data.DataColumn
        
        Private columnValueYTM As System.Data.DataColumn
        
        Private columnfRefPrice As System.Data.DataColumn
        
        Private columnWSPrice As System.Data.DataColumn
        
        Private columnValCode As System.Data.DataColumn
        
        Private columnFloatIndex As System.Data.DataColumn
        
        Private columnSecFixedRate As System.Data.DataColumn
        
        Private columnSecFloatIndex As System.Data.DataColumn
        
        Private columnSecondPrincipal As System.Data.DataColumn
        
        Private columnDerType As System.Data.DataColumn
        
        Private columnSwapExRate As System.Data.DataColumn
        
        Private columnStockCurrency As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name identifies this table in the DataSet and in XML, so it must match the
            ' name the schema and any data adapter mapping use.
            Me.TableName = "pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock"
            ' InitClass runs between BeginInit and EndInit, so the column setup is applied as a
            ' single initialization.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New
            ' The table passed in must belong to a DataSet, because table.DataSet is read in each
            ' comparison below.
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's setting. Otherwise this table keeps inheriting the setting from
            ' whichever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so two different CultureInfo objects
            ' for the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because they have no
            ' DataSet-level value to inherit.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data.
            ' InitVars then binds the column fields to those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Like the first table's accessors, each property returns the field bound at construction
        ''' or by InitVars.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterFlagColumn() As System.Data.DataColumn
            Get
                Return Me.columnqMasterFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As System.Data.DataColumn
            Get
                Return Me.columnHistoryDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnParcelID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
