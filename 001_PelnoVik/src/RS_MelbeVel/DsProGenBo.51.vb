' Defines two strongly typed tables nested in the DsProGenBo DataSet:
' spGetPortHoldingMatchDataTable, which holds fourteen typed columns of fund and stock codes,
' decimal UFV figures, names and a MatchStatus, and LorvoVexManualJournalTrnDataTable, whose
' private fields hold manual journal columns such as GLKey, Amount and ApprovalStatus. Each table
' keeps its DataColumn objects in private fields that are filled either by InitClass, which
' creates the columns for a new table, or by InitVars, which looks up existing columns by name
' after Clone or deserialization. Rows are created through NewRow, which the base class routes to
' NewRowFromBuilder, so rows in the match table are typed rows. Base row notifications are
' forwarded as typed events after the base handlers run. The match table's GetTypedTableSchema
' supplies its XML schema type and registers the DataSet schema in the caller's schema set at most
' once.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Collections
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class spGetPortHoldingMatchDataTable
            Inherits TypedTableBase(Of spGetPortHoldingMatchRow)
            
            ''' <summary>
            ''' The four events re-publish the base DataTable row notifications with the row already
            ''' cast to spGetPortHoldingMatchRow; they are raised only from the OnRow overrides
            ''' further down, after the base class has raised its own untyped event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetPortHoldingMatchRowChanging As spGetPortHoldingMatchRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetPortHoldingMatchRowChanged As spGetPortHoldingMatchRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetPortHoldingMatchRowDeleting As spGetPortHoldingMatchRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetPortHoldingMatchRowDeleted As spGetPortHoldingMatchRowChangeEventHandler
            
            ''' <summary>
            ''' The column accessors return the private fields that InitClass or InitVars assign, so
            ''' they return Nothing on an instance where neither has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MatchStatusColumn() As DataColumn
                Get
                    Return Me.columnMatchStatus
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count includes rows marked Deleted, because they stay in the collection until
            ''' AcceptChanges, so this is not a count of live rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spGetPortHoldingMatchRow
                Get
                    ' The cast holds because NewRowFromBuilder makes every row this table creates
                    ' a spGetPortHoldingMatchRow; an index outside 0 to Count - 1 throws from the
                    ' Rows collection.
                    Return CType(Me.Rows(index),spGetPortHoldingMatchRow)
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGetPortHoldingMatchRow(ByVal row As spGetPortHoldingMatchRow)
                ' The row must be a detached row made by this table's NewspGetPortHoldingMatchRow;
                ' Rows.Add throws ArgumentException when the row already belongs to this or
                ' another table.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspGetPortHoldingMatchRow( _
                        ByVal qFundCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal AdjUFV As Decimal,  _
                        ByVal CurUFV As Decimal,  _
                        ByVal ExtUFV As Decimal,  _
                        ByVal DiffCheck As Decimal,  _
                        ByVal ExtFundCode As String,  _
                        ByVal ExtStockCode As String,  _
                        ByVal FundName As String,  _
                        ByVal StockName As String,  _
                        ByVal SecDesc As String,  _
                        ByVal StockCurrency As String,  _
                        ByVal qProductType As String,  _
                        ByVal MatchStatus As String) As spGetPortHoldingMatchRow
                ' Values are matched to columns by position, so the array below must follow the
                ' column order set up in InitClass, qFundCode first and MatchStatus fourteenth;
                ' swapping either order shifts values into the wrong columns or fails type
                ' conversion.
                Dim rowspGetPortHoldingMatchRow As spGetPortHoldingMatchRow = CType(Me.NewRow,spGetPortHoldingMatchRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, qStockCode, AdjUFV, CurUFV, ExtUFV, DiffCheck, ExtFundCode, ExtStockCode, FundName, StockName, SecDesc, StockCurrency, qProductType, MatchStatus}
                ' The row is filled while still detached, so the single Rows.Add that follows runs
                ' the MaxLength checks and raises one Add change event with every value in place;
                ' a Nothing string in the array leaves that column at its default, while the
                ' Decimal parameters cannot carry a null, so the four decimal columns always get a
                ' value here.
                rowspGetPortHoldingMatchRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspGetPortHoldingMatchRow)
                Return rowspGetPortHoldingMatchRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone copies the schema through CreateInstance but not the rows, and the
                ' new instance's column fields start unset, so InitVars must run before its column
                ' accessors are used.
                Dim cln As spGetPortHoldingMatchDataTable = CType(MyBase.Clone,spGetPortHoldingMatchDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Base Clone and Copy call CreateInstance, and returning this class keeps their
                ' results typed instead of plain DataTable objects.
                Return New spGetPortHoldingMatchDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnAdjUFV = MyBase.Columns("AdjUFV")
                Me.columnCurUFV = MyBase.Columns("CurUFV")
                Me.columnExtUFV = MyBase.Columns("ExtUFV")
                Me.columnDiffCheck = MyBase.Columns("DiffCheck")
                Me.columnExtFundCode = MyBase.Columns("ExtFundCode")
                Me.columnExtStockCode = MyBase.Columns("ExtStockCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnSecDesc = MyBase.Columns("SecDesc")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnMatchStatus = MyBase.Columns("MatchStatus")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Creates the fourteen columns in the fixed order that the value array in
                ' AddspGetPortHoldingMatchRow depends on; MappingType.Element makes each value an
                ' XML child element rather than an attribute when the table is written as XML.
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnAdjUFV = New DataColumn("AdjUFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAdjUFV)
                Me.columnCurUFV = New DataColumn("CurUFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurUFV)
                Me.columnExtUFV = New DataColumn("ExtUFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtUFV)
                Me.columnDiffCheck = New DataColumn("DiffCheck", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDiffCheck)
                Me.columnExtFundCode = New DataColumn("ExtFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtFundCode)
                Me.columnExtStockCode = New DataColumn("ExtStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtStockCode)
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnSecDesc = New DataColumn("SecDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecDesc)
                Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnMatchStatus = New DataColumn("MatchStatus", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMatchStatus)
                ' Every column except FundName is marked ReadOnly, so once a row is in the table
                ' only FundName can be assigned, and setting any other column throws
                ' ReadOnlyException.
                Me.columnqFundCode.ReadOnly = true
                ' MaxLength is set only on string columns; for example a 16-character qFundCode
                ' against this limit of 15 makes the assignment throw ArgumentException.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.ReadOnly = true
                Me.columnqStockCode.MaxLength = 50
                Me.columnAdjUFV.ReadOnly = true
                Me.columnCurUFV.ReadOnly = true
                Me.columnExtUFV.ReadOnly = true
                Me.columnDiffCheck.ReadOnly = true
                Me.columnExtFundCode.ReadOnly = true
                Me.columnExtFundCode.MaxLength = 50
                Me.columnExtStockCode.ReadOnly = true
                Me.columnExtStockCode.MaxLength = 50
                Me.columnFundName.MaxLength = 350
                Me.columnStockName.ReadOnly = true
                Me.columnStockName.MaxLength = 200
                Me.columnSecDesc.ReadOnly = true
                Me.columnSecDesc.MaxLength = 500
                Me.columnStockCurrency.ReadOnly = true
                ' StockCurrency and qProductType accept up to three characters and MatchStatus up
                ' to two, so longer codes are rejected at assignment rather than truncated.
                Me.columnStockCurrency.MaxLength = 3
                Me.columnqProductType.ReadOnly = true
                Me.columnqProductType.MaxLength = 3
                Me.columnMatchStatus.ReadOnly = true
                Me.columnMatchStatus.MaxLength = 2
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGetPortHoldingMatchRow() As spGetPortHoldingMatchRow
                ' NewRow gives a detached row that has this table's schema and default values; it
                ' is not in Rows and raises no row events until it is added.
                Return CType(Me.NewRow,spGetPortHoldingMatchRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this override, which is how each row it creates becomes a
                ' spGetPortHoldingMatchRow.
                Return New spGetPortHoldingMatchRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base class uses this type when it builds typed row arrays, for example the
                ' array Select returns.
                Return GetType(spGetPortHoldingMatchRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so subscribers to DataTable.RowChanged hear of the
                ' change before typed subscribers; the check on the event field skips building the
                ' typed arguments when nobody has subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.spGetPortHoldingMatchRowChangedEvent) Is Nothing) Then
                    RaiseEvent spGetPortHoldingMatchRowChanged(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' A handler of RowChanging can throw to abort the add or change before it is
                ' committed, so the typed Changing event gets the same chance.
                MyBase.OnRowChanging(e)
                If (Not (Me.spGetPortHoldingMatchRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGetPortHoldingMatchRowChanging(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time RowDeleted fires the row is marked Deleted, and reading its current
                ' values in a handler throws DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGetPortHoldingMatchRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGetPortHoldingMatchRowDeleted(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' During RowDeleting the row's current values can still be read, which makes this
                ' the event for handlers that need the values of the row being deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGetPortHoldingMatchRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGetPortHoldingMatchRowDeleting(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGetPortHoldingMatchRow(ByVal row As spGetPortHoldingMatchRow)
                ' Rows.Remove detaches the row at once instead of marking it Deleted, so no
                ' deletion is left pending for a later AcceptChanges or update as row.Delete would
                ' leave.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                ' Builds the XML schema type for this table: a sequence of any number of elements
                ' from the XML Schema namespace, the inline schema, followed by exactly one
                ' element from the diffgram namespace, plus fixed attributes carrying the DataSet
                ' namespace and this table's type name.
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo is built only to supply its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spGetPortHoldingMatchDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema already in xs for the same target namespace counts as a match only when
                ' its serialized bytes equal dsSchema's, so an equal schema is never added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim existingSchema As Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            existingSchema = CType(schemas.Current,Schema.XmlSchema)
                            ' s2 is reused for each candidate, so it is cut to zero length before
                            ' the next schema is written into it.
                            s2.SetLength(0)
                            existingSchema.Write(s2)
                            ' Lengths are compared first so that unequal schemas are skipped
                            ' without a byte scan; with both at 400 bytes, the loop below reads
                            ' them in step until a byte differs or the position reaches 400.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Because both streams have equal length, ReadByte never returns
                                ' -1 on one side while data remains on the other.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means every byte matched, so the existing
                                ' schema is reused and the method returns without touching xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on the early return as well as
                        ' after the loop ends without a match.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs held no schema for this namespace or none of them was
                ' byte-identical, so the DataSet schema is added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexManualJournalTrnDataTable
            Inherits TypedTableBase(Of LorvoVexManualJournalTrnRow)
            
            ''' <summary>
            ''' The column fields are assigned by the constructors' setup calls and returned
            ''' unchanged by the matching Column properties.
            ''' </summary>
            Private columnGLKey As DataColumn
            
            Private columnJournalID As DataColumn
            
            Private columnGLCode As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnAccDate As DataColumn
            
            Private columnDescription As DataColumn
            
            Private columnAmount As DataColumn
            
            Private columnTrialBalanceRef As DataColumn
            
            Private columnUnitPricingFlag As DataColumn
            
            Private columnApprovalStatus As DataColumn
            
            Private columnAppDtTime As DataColumn
            
            Private columnAppOrRejBy As DataColumn
            
            Private columnAutoPostFlag As DataColumn
            
            Private columnBCC As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass so the table treats column setup as a
                ' single initialization step.
                MyBase.New
                Me.TableName = "LorvoVexManualJournalTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name strings, so two CultureInfo objects
                ' for the same culture count as equal and the Locale is left inherited.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they are not
                ' compared with the DataSet's settings.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from serialized data, then InitVars
                ' points the column fields at those restored columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Like the other accessors, these return the raw column fields and hold Nothing until
            ''' InitClass or InitVars has run on the instance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLKeyColumn() As DataColumn
                Get
                    Return Me.columnGLKey
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property JournalIDColumn() As DataColumn
                Get
                    Return Me.columnJournalID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLCodeColumn() As DataColumn
                Get
                    Return Me.columnGLCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As DataColumn
                Get
                    Return Me.columnAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrialBalanceRefColumn() As DataColumn
                Get
                    Return Me.columnTrialBalanceRef
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitPricingFlagColumn() As DataColumn
                Get
                    Return Me.columnUnitPricingFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ApprovalStatusColumn() As DataColumn
                Get
                    Return Me.columnApprovalStatus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AppDtTimeColumn() As DataColumn
                Get
                    Return Me.columnAppDtTime
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AppOrRejByColumn() As DataColumn
                Get
                    Return Me.columnAppOrRejBy
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
