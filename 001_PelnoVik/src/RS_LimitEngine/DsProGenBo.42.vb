' Holds two strongly typed tables nested in the DsProGenBo DataSet, each keeping one DataColumn
' field per column and exposing it through a read-only Column property. The first table's
' InitClass creates seven columns in a fixed order with non-null and length rules, InitVars
' rebinds the same fields by name after cloning, and its Add overload fills a detached row
' positionally through ItemArray in that same order. Row change and delete notifications from
' DataTable are re-raised as typed events carrying the typed row. GetTypedTableSchema describes
' the table for XML serialization and adds the DataSet schema to the caller's set only when no
' byte-identical schema with the same target namespace is already there. The second table declares
' thirty-nine column fields and builds its columns inside BeginInit and EndInit when constructed
' directly, or rebinds them with InitVars when deserialized.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectCurCorpDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectCurCorpRow)
            
            ''' <summary>
            ''' Returns the field bound by InitClass or InitVars; it stays Nothing until one of them
            ''' has run on this instance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' Same pattern as the other accessors: the returned column belongs to this table
            ''' instance, so a clone has its own separate column objects.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' Backed by a Decimal column that InitClass marks non-null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' Backed by a non-null Decimal column created fifth in column order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            ''' <summary>
            ''' Backed by a non-null Decimal column created sixth in column order, just before
            ''' qMasterID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' Backed by a non-null String column of at most 100 characters, the last column in
            ''' ItemArray order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from property browsers by the Browsable(false) attribute.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted that have not yet been accepted, so
                    ' this can exceed the number of rows a caller still sees as live.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectCurCorpRow
                Get
                    ' The cast holds because NewRowFromBuilder makes every row of this table the
                    ' typed row class; an index outside 0 to Count-1 makes Rows throw.
                    Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectCurCorpRow)
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionMstHstSelectCurCorpRow(ByVal row As pLorvoVexPositionMstHstSelectCurCorpRow)
                ' The row must come from NewpLorvoVexPositionMstHstSelectCurCorpRow or NewRow on this
                ' table. A row already in a table can't be added again.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionMstHstSelectCurCorpRow( _
                        ByVal HistoryDate As Date,  _
                        ByVal qFundCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal CostSC As Decimal,  _
                        ByVal CostFC As Decimal,  _
                        ByVal qMasterID As String) As pLorvoVexPositionMstHstSelectCurCorpRow
                ' NewRow returns a detached typed row, so any failure in the next step leaves the
                ' table itself unchanged.
                Dim rowpLorvoVexPositionMstHstSelectCurCorpRow As pLorvoVexPositionMstHstSelectCurCorpRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectCurCorpRow)
                ' The array order must match the column order built in InitClass: HistoryDate,
                ' qFundCode, qStockCode, UnitFaceValue, CostSC, CostFC, qMasterID; swapping two
                ' arguments of the same type is not detected.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qFundCode, qStockCode, UnitFaceValue, CostSC, CostFC, qMasterID}
                ' Values are converted and checked per column here; for example a 16-character
                ' qFundCode exceeds its MaxLength of 15 and throws before the row joins the table.
                rowpLorvoVexPositionMstHstSelectCurCorpRow.ItemArray = columnValuesArray
                ' The non-null rules are enforced when the row is added, and RowChanging and
                ' RowChanged fire during this call.
                Me.Rows.Add(rowpLorvoVexPositionMstHstSelectCurCorpRow)
                ' The returned row is already attached, so changes made to it later raise the
                ' typed change events.
                Return rowpLorvoVexPositionMstHstSelectCurCorpRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema without data into a new instance supplied by
                ' CreateInstance, so the cast to this typed table is valid.
                Dim cln As pLorvoVexPositionMstHstSelectCurCorpDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectCurCorpDataTable)
                ' Rebinds the clone's column fields to its own columns by name; without this its
                ' Column properties would not refer to the clone's columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets DataTable's Clone and Copy produce this typed class rather than a plain
                ' DataTable.
                Return New pLorvoVexPositionMstHstSelectCurCorpDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name and yields Nothing when that name is absent, so a
                ' renamed column leaves its field empty.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order ItemArray relies on; MappingType.Element writes
                ' each value as a child element in XML.
                Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                ' All seven columns reject DBNull, so every value must be set before the row is
                ' added.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' String limits are counted in characters: 15 for qFundCode, 50 for qStockCode,
                ' 100 for qMasterID.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 100
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionMstHstSelectCurCorpRow() As pLorvoVexPositionMstHstSelectCurCorpRow
                ' The row starts detached; callers fill it and pass it to the single-row Add
                ' overload to attach it.
                Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectCurCorpRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' DataTable calls this for every new row, whether created by NewRow or while
                ' loading data, which is why all the casts to the typed row succeed.
                Return New pLorvoVexPositionMstHstSelectCurCorpRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells DataTable which row type this table holds.
                Return GetType(pLorvoVexPositionMstHstSelectCurCorpRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first so plain RowChanged handlers see the change before
                ' typed subscribers do.
                MyBase.OnRowChanged(e)
                ' Checking the handler list first skips building the typed event arguments when
                ' nobody has subscribed.
                If (Not (Me.pLorvoVexPositionMstHstSelectCurCorpRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectCurCorpRowChanged(Me, New pLorvoVexPositionMstHstSelectCurCorpRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectCurCorpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed to the row, so an exception from a
                ' subscriber stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectCurCorpRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectCurCorpRowChanging(Me, New pLorvoVexPositionMstHstSelectCurCorpRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectCurCorpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By this point the row is marked Deleted, so subscribers can read only its
                ' original values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectCurCorpRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectCurCorpRowDeleted(Me, New pLorvoVexPositionMstHstSelectCurCorpRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectCurCorpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised while the row still holds its current values, before it is marked
                ' Deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectCurCorpRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectCurCorpRowDeleting(Me, New pLorvoVexPositionMstHstSelectCurCorpRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectCurCorpRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionMstHstSelectCurCorpRow(ByVal row As pLorvoVexPositionMstHstSelectCurCorpRow)
                ' Rows.Remove takes the row out of the collection entirely instead of marking it
                ' Deleted as row.Delete would, so no delete remains pending for it.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type describing this table for XML serialization: a sequence
                ' of open content elements plus two fixed attributes.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is used only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' First wildcard: any number of elements, including none, from the XML Schema
                ' namespace, validated laxly.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: exactly one required element from the diffgram namespace, which
                ' carries the table's rows.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixes the namespace attribute to the DataSet's namespace so the schema names the
                ' DataSet the table belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Fixes tableTypeName to this class name so readers of the schema know which typed
                ' table to build.
                attribute2.FixedValue = "pLorvoVexPositionMstHstSelectCurCorpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when the set already holds schemas for the same target namespace can an
                ' identical copy exist, so the byte comparison is skipped otherwise.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1 and compared against each
                        ' candidate serialized into s2.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is cleared before each candidate so bytes from an earlier, longer
                            ' schema do not linger.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Unequal lengths cannot match, so the byte-by-byte loop runs only for
                            ' candidates of the same length.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams even on a mismatch: with
                                ' 1200-byte streams differing at byte 37 the loop stops with
                                ' s1.Position at 38, not 1200, and the search moves on.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already present and is not added twice.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, including when the target namespace
                ' was absent from the set altogether.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
            
            ''' <summary>
            ''' Each column field is set when columns are built or rebound by name and is read back
            ''' by the matching Column property.
            ''' </summary>
            Private columnqMasterFlag As Global.System.Data.DataColumn
            
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            Private columnParcelID As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnMarketValueDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnBookValue As Global.System.Data.DataColumn
            
            Private columnBookValue1Int As Global.System.Data.DataColumn
            
            Private columnMarketValueSC As Global.System.Data.DataColumn
            
            Private columnMarketValueFC As Global.System.Data.DataColumn
            
            Private columnLastMarketValue As Global.System.Data.DataColumn
            
            Private columnAccruedInterest As Global.System.Data.DataColumn
            
            Private columnLCD As Global.System.Data.DataColumn
            
            Private columnNCD As Global.System.Data.DataColumn
            
            Private columnUTFlag As Global.System.Data.DataColumn
            
            Private columnPurchaseYTM As Global.System.Data.DataColumn
            
            Private columnPriceCurr As Global.System.Data.DataColumn
            
            Private columnFrequency As Global.System.Data.DataColumn
            
            Private columnDayCountBasis As Global.System.Data.DataColumn
            
            Private columnFixedRate As Global.System.Data.DataColumn
            
            Private columnValueYTM As Global.System.Data.DataColumn
            
            Private columnfRefPrice As Global.System.Data.DataColumn
            
            Private columnWSPrice As Global.System.Data.DataColumn
            
            Private columnValCode As Global.System.Data.DataColumn
            
            Private columnFloatIndex As Global.System.Data.DataColumn
            
            Private columnSecFixedRate As Global.System.Data.DataColumn
            
            Private columnSecFloatIndex As Global.System.Data.DataColumn
            
            Private columnSecondPrincipal As Global.System.Data.DataColumn
            
            Private columnDerType As Global.System.Data.DataColumn
            
            Private columnSwapExRate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Last of the thirty-nine column fields.
            ''' </summary>
            Private columnStockCurrency As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the columns are built.
                Me.TableName = "pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStock"
                ' Column construction runs between BeginInit and EndInit, so the table is flagged
                ' as initializing while InitClass adds columns.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' This constructor copies table-level settings only and adds no columns, so the
                ' column fields stay Nothing afterwards.
                Me.TableName = table.TableName
                ' The table passed in must belong to a DataSet, since its DataSet's settings are
                ' read; a setting is copied only when it differs from the DataSet's.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so a table set to en-US inside an
                ' en-GB DataSet keeps en-US here.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied regardless of the DataSet's values.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns and rows from the serialized data.
                MyBase.New(info, context)
                ' Binds the column fields to the restored columns by name, since this path never
                ' calls InitClass.
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns Nothing until InitClass or InitVars has bound the field.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the HistoryDate column of this table instance.
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the ParcelID column of this table instance.
                    Return Me.columnParcelID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the qMasterID column of this table instance, distinct from the first
                    ' table's column of the same name.
                    Return Me.columnqMasterID
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
