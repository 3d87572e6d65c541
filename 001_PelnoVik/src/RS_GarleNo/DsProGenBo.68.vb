' Defines strongly typed DataTable classes inside the DsProGenBo DataSet: one holds holding-match
' rows with fourteen columns of fund and stock codes, decimal values, names and a status, and the
' other holds manual journal transactions backed by seventeen column fields. InitClass creates the
' columns in a fixed order, and that order is the position order the typed Add overload relies on
' when it fills ItemArray. InitVars rebinds the column fields by name after Clone or
' deserialization, so the typed accessors point at the columns the instance actually owns. Base
' DataTable row events are passed on as typed events after the base handlers run.
' GetTypedTableSchema describes the table for XML serialization and adds the DataSet schema to the
' caller's schema set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class spGetPortHoldingMatchDataTable
            Inherits TypedTableBase(Of spGetPortHoldingMatchRow)
            
            ''' <summary>
            ''' Column accessors like this one return the field set by InitClass or InitVars, so
            ''' they give Nothing until one of those has run on this instance.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MatchStatusColumn() As DataColumn
                Get
                    Return Me.columnMatchStatus
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count also counts rows marked Deleted until changes are accepted, so this is
            ''' not always the number of live rows; Browsable(false) keeps it out of designer
            ''' property grids.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Rows(index) does the bounds check, so an index outside 0 to Count-1 fails there. The
            ''' cast is valid because every row this table creates comes from NewRowFromBuilder.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spGetPortHoldingMatchRow
                Get
                    Return CType(Me.Rows(index),spGetPortHoldingMatchRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only by the OnRow overrides below, and only after
            ''' the base DataTable has raised its own untyped event.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetPortHoldingMatchRowChanging As spGetPortHoldingMatchRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetPortHoldingMatchRowChanged As spGetPortHoldingMatchRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetPortHoldingMatchRowDeleting As spGetPortHoldingMatchRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spGetPortHoldingMatchRowDeleted As spGetPortHoldingMatchRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be detached and must have been created by this table, for example by
            ''' NewspGetPortHoldingMatchRow. Adding a row that already belongs to a table is
            ''' rejected by the Rows collection.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspGetPortHoldingMatchRow(ByVal row As spGetPortHoldingMatchRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The parameters follow the column order set up in InitClass. Decimal arguments cannot
            ''' be Nothing, so a missing value arrives as 0 rather than DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspGetPortHoldingMatchRow(ByVal qFundCode As String, ByVal qStockCode As String, ByVal AdjUFV As Decimal, ByVal CurUFV As Decimal, ByVal ExtUFV As Decimal, ByVal DiffCheck As Decimal, ByVal ExtFundCode As String, ByVal ExtStockCode As String, ByVal FundName As String, ByVal StockName As String, ByVal SecDesc As String, ByVal StockCurrency As String, ByVal qProductType As String, ByVal MatchStatus As String) As spGetPortHoldingMatchRow
                Dim rowspGetPortHoldingMatchRow As spGetPortHoldingMatchRow = CType(Me.NewRow,spGetPortHoldingMatchRow)
                ' Values go into ItemArray by position: qFundCode lands in column 0, AdjUFV in
                ' column 2 and MatchStatus in column 13. Reordering either this array or the
                ' Columns.Add calls in InitClass would put values in the wrong columns. A Nothing
                ' string takes the column default, which is DBNull here because InitClass sets no
                ' DefaultValue.
                Dim columnValuesArray() As Object = New Object() {qFundCode, qStockCode, AdjUFV, CurUFV, ExtUFV, DiffCheck, ExtFundCode, ExtStockCode, FundName, StockName, SecDesc, StockCurrency, qProductType, MatchStatus}
                ' The values are filled in while the row is still detached, so the table sees one
                ' complete row at the Add below and not a series of separate field edits.
                rowspGetPortHoldingMatchRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspGetPortHoldingMatchRow)
                Return rowspGetPortHoldingMatchRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but no rows, and it builds the new table through
            ''' CreateInstance, so the CType cannot fail.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As spGetPortHoldingMatchDataTable = CType(MyBase.Clone,spGetPortHoldingMatchDataTable)
                ' Without this call the clone's column fields would still be Nothing, or would
                ' point at the original table's columns, and accessors such as MatchStatusColumn
                ' would not refer to the clone's own columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Clone and the other base copy routines call this, so a copy stays a
            ''' spGetPortHoldingMatchDataTable and not a plain DataTable.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New spGetPortHoldingMatchDataTable()
            End Function
            
            ''' <summary>
            ''' Columns are looked up by name, so this only works after the columns already exist,
            ''' for example after Clone or deserialization. A missing name leaves its field as
            ''' Nothing without raising an error.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            
            ''' <summary>
            ''' Creates the fourteen columns and then applies the constraints. The Add order fixes
            ''' each column's ordinal, which AddspGetPortHoldingMatchRow depends on.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnAdjUFV = New DataColumn("AdjUFV", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAdjUFV)
                Me.columnCurUFV = New DataColumn("CurUFV", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCurUFV)
                Me.columnExtUFV = New DataColumn("ExtUFV", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExtUFV)
                Me.columnDiffCheck = New DataColumn("DiffCheck", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDiffCheck)
                Me.columnExtFundCode = New DataColumn("ExtFundCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExtFundCode)
                Me.columnExtStockCode = New DataColumn("ExtStockCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExtStockCode)
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnSecDesc = New DataColumn("SecDesc", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSecDesc)
                Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnMatchStatus = New DataColumn("MatchStatus", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMatchStatus)
                ' ReadOnly blocks changes to a value once the row is in the table. MaxLength
                ' rejects longer strings: for StockCurrency, with a limit of 3, a four-character
                ' code would be refused.
                Me.columnqFundCode.ReadOnly = true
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
                ' FundName is the only column left writable, and it has the largest limit, 350
                ' characters. The four Decimal columns get no MaxLength because the limit applies
                ' only to strings.
                Me.columnFundName.MaxLength = 350
                Me.columnStockName.ReadOnly = true
                Me.columnStockName.MaxLength = 50
                Me.columnSecDesc.ReadOnly = true
                Me.columnSecDesc.MaxLength = 70
                Me.columnStockCurrency.ReadOnly = true
                Me.columnStockCurrency.MaxLength = 3
                Me.columnqProductType.ReadOnly = true
                Me.columnqProductType.MaxLength = 3
                Me.columnMatchStatus.ReadOnly = true
                Me.columnMatchStatus.MaxLength = 2
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that has this table's columns and default values. It joins
            ''' the table only when passed to AddspGetPortHoldingMatchRow.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspGetPortHoldingMatchRow() As spGetPortHoldingMatchRow
                Return CType(Me.NewRow,spGetPortHoldingMatchRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this factory, which is why every row made by this table is a
            ''' spGetPortHoldingMatchRow and why the casts in Item and NewspGetPortHoldingMatchRow
            ''' hold.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spGetPortHoldingMatchRow(builder)
            End Function
            
            ''' <summary>
            ''' The base class uses this type when it needs to build typed row arrays, so it must
            ''' match what NewRowFromBuilder returns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spGetPortHoldingMatchRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so untyped RowChanged subscribers see the change before
            ''' typed ones. The check on the event field means no event arguments are allocated when
            ''' nobody is subscribed.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spGetPortHoldingMatchRowChangedEvent) Is Nothing) Then
                    RaiseEvent spGetPortHoldingMatchRowChanged(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' An exception thrown by a RowChanging handler, typed or untyped, stops the pending
            ''' change, because both events are raised before the change is committed.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spGetPortHoldingMatchRowChangingEvent) Is Nothing) Then
                    RaiseEvent spGetPortHoldingMatchRowChanging(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this is raised the row is in the Deleted state, so handlers can no
            ''' longer read its current values, only its original ones.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spGetPortHoldingMatchRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spGetPortHoldingMatchRowDeleted(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the delete takes effect, so handlers can still read the row's values
            ''' here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.spGetPortHoldingMatchRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spGetPortHoldingMatchRowDeleting(Me, New spGetPortHoldingMatchRowChangeEvent(CType(e.Row,spGetPortHoldingMatchRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection outright instead of marking it
            ''' Deleted, so no pending delete is left for a later update to apply.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespGetPortHoldingMatchRow(ByVal row As spGetPortHoldingMatchRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' This method supplies the XML schema type for the table during serialization. The
            ''' type is a sequence of inline XML Schema elements followed by one diffgram element,
            ''' with fixed attributes naming the DataSet namespace and the table class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenBo is created only to read its Namespace and its serializable
                ' schema; its tables are not used.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' With MinOccurs 0 and MaxOccurs Decimal.MaxValue, the inline schema element may
                ' appear any number of times, including none.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so the diffgram element must appear
                ' exactly once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed value must match the class name, or readers that map the schema back
                ' to a table class would not find this type.
                attribute2.FixedValue = "spGetPortHoldingMatchDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already holds a schema for this target namespace, the code compares
                ' the serialized bytes so that an identical schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. s2 is cleared with
                        ' SetLength(0) and reused for each candidate schema in the loop.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for candidates that
                            ' cannot match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams move forward one byte per test, and the loop stops
                                ' at the first byte that differs or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means every byte matched. For example, two
                                ' 500-byte schemas that differ at byte 120 stop at position 121,
                                ' fail this test, and the search moves on to the next candidate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return of type inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no stored schema matched byte for byte.
                ' A schema with the same namespace but different content is added next to the
                ' existing one.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexManualJournalTrnDataTable
            Inherits TypedTableBase(Of LorvoVexManualJournalTrnRow)
            
            ''' <summary>
            ''' Each column field is set only by construction or InitVars, and the typed accessors
            ''' below return it.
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
            
            ''' <summary>
            ''' Sets TableName before the columns are built. The InitClass call sits between
            ''' BeginInit and EndInit, so column setup is finished together when EndInit runs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexManualJournalTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, but not its columns or rows. The
            ''' table passed in must belong to a DataSet, because each setting is compared with that
            ''' DataSet's value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are set only where the source table differs
                ' from its DataSet, so unchanged settings keep following the DataSet instead of
                ' being fixed on this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString, not by object
                ' identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, whatever the DataSet's values
                ' are.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor rebuilds the columns and rows from the serialized data, and
            ''' InitVars then rebinds the fields by name. InitClass is not called here because it
            ''' would add columns whose names already exist.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' GLKeyColumn and the accessors after it give callers the DataColumn objects, for use
            ''' in Select expressions or column lookups without writing the column name as a string.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLKeyColumn() As DataColumn
                Get
                    Return Me.columnGLKey
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property JournalIDColumn() As DataColumn
                Get
                    Return Me.columnJournalID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLCodeColumn() As DataColumn
                Get
                    Return Me.columnGLCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As DataColumn
                Get
                    Return Me.columnAmount
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrialBalanceRefColumn() As DataColumn
                Get
                    Return Me.columnTrialBalanceRef
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitPricingFlagColumn() As DataColumn
                Get
                    Return Me.columnUnitPricingFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ApprovalStatusColumn() As DataColumn
                Get
                    Return Me.columnApprovalStatus
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AppDtTimeColumn() As DataColumn
                Get
                    Return Me.columnAppDtTime
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AppOrRejByColumn() As DataColumn
                Get
                    Return Me.columnAppOrRejBy
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
