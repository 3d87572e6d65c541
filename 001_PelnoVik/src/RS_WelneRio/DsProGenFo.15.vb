' Declares two strongly typed DataTable classes nested in the DsProGenFo DataSet. The first table
' defines no columns, because its InitClass and InitVars are empty, so its rows carry no values.
' Its overrides turn the base row events into typed events, and they raise each event only when a
' handler is attached. Its schema provider adds the dataset's schema to a schema set only when the
' set holds no byte-identical copy. The second table exposes a cached DataColumn field for each of
' its columns through read-only accessors.
Option Strict Off
Option Explicit On

Namespace RS_WelneRio
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' A typed table with no columns. The XmlSchemaProvider attribute makes XML serializers call
    ''' GetTypedTableSchema for this type's schema instead of reflecting over it.
    ''' </summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SELDALIX_SyncAmlataggingToFundGrpAssignDataTable
        Inherits Global.System.Data.TypedTableBase(Of SELDALIX_SyncAmlataggingToFundGrpAssignRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The name is set before BeginInit so that setup inside the init bracket runs against
            ' the named table. InitClass adds nothing here, so a new instance has zero columns.
            MyBase.New
            Me.TableName = "SELDALIX_SyncAmlataggingToFundGrpAssign"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' dataset's value, so settings that only echo the dataset stay inherited rather than
            ' pinned.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so two separate CultureInfo objects named
            ' "en-US" count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally; columns, constraints and rows
            ' are not copied by this constructor.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Deserialization constructor: the base restores the table's contents from the
            ' serialized data, then InitVars rebinds the cached column fields, of which this table
            ' has none.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count also counts rows marked Deleted that have not yet been accepted, so
                ' it can exceed the number of rows a view would show.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_SyncAmlataggingToFundGrpAssignRow
            Get
                ' Indexed by position in Rows, and an out-of-range index throws from the
                ' underlying collection. The cast always succeeds because NewRowFromBuilder makes
                ' every row in this table this typed row.
                Return CType(Me.Rows(index),SELDALIX_SyncAmlataggingToFundGrpAssignRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events mirror the base RowChanging, RowChanged, RowDeleting and
        ''' RowDeleted notifications; they are raised only from the On* overrides below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_SyncAmlataggingToFundGrpAssignRowChanging As SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_SyncAmlataggingToFundGrpAssignRowChanged As SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_SyncAmlataggingToFundGrpAssignRowDeleting As SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_SyncAmlataggingToFundGrpAssignRowDeleted As SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSELDALIX_SyncAmlataggingToFundGrpAssignRow(ByVal row As SELDALIX_SyncAmlataggingToFundGrpAssignRow)
            ' The row should come from NewSELDALIX_SyncAmlataggingToFundGrpAssignRow on this
            ' table; adding a row that already belongs to a table throws ArgumentException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSELDALIX_SyncAmlataggingToFundGrpAssignRow() As SELDALIX_SyncAmlataggingToFundGrpAssignRow
            ' Builds, fills and attaches the row in one step, so the caller receives a row that is
            ' already in Rows, unlike the New...Row method below.
            Dim rowSELDALIX_SyncAmlataggingToFundGrpAssignRow As SELDALIX_SyncAmlataggingToFundGrpAssignRow = CType(Me.NewRow,SELDALIX_SyncAmlataggingToFundGrpAssignRow)
            ' The value array is empty because the table has no columns; every column, had there
            ' been any, would keep its default value.
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowSELDALIX_SyncAmlataggingToFundGrpAssignRow.ItemArray = columnValuesArray
            ' Adding the row fires Changing and Changed with the Add action, which reach the typed
            ' events through the overrides below.
            Me.Rows.Add(rowSELDALIX_SyncAmlataggingToFundGrpAssignRow)
            Return rowSELDALIX_SyncAmlataggingToFundGrpAssignRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema without rows and creates the instance through
            ' CreateInstance, which is why the cast to this type succeeds.
            Dim cln As SELDALIX_SyncAmlataggingToFundGrpAssignDataTable = CType(MyBase.Clone,SELDALIX_SyncAmlataggingToFundGrpAssignDataTable)
            ' Rebinds the clone's cached column fields to the clone's own columns, so the copy
            ' does not point at this table's columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base Clone and Copy produce this typed table instead of a plain DataTable.
            Return New SELDALIX_SyncAmlataggingToFundGrpAssignDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds cached column fields after cloning or deserialization; it is empty because this
        ''' table caches no columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Builds the column set during construction; it is empty, so the table stays without
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSELDALIX_SyncAmlataggingToFundGrpAssignRow() As SELDALIX_SyncAmlataggingToFundGrpAssignRow
            ' Returns a detached row that is not yet in Rows; the caller must pass it to the Add
            ' method, or it is never part of the table.
            Return CType(Me.NewRow,SELDALIX_SyncAmlataggingToFundGrpAssignRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this factory, so every row it creates, including those made
            ' through ItemArray loading, is the typed row class.
            Return New SELDALIX_SyncAmlataggingToFundGrpAssignRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class the element type to use when it creates row arrays, for example
            ' in Select results.
            Return GetType(SELDALIX_SyncAmlataggingToFundGrpAssignRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so the untyped RowChanged event fires before the typed
            ' one. The handler test skips building the typed event args when nothing is
            ' subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.SELDALIX_SyncAmlataggingToFundGrpAssignRowChangedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_SyncAmlataggingToFundGrpAssignRowChanged(Me, New SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEvent(CType(e.Row,SELDALIX_SyncAmlataggingToFundGrpAssignRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the change is committed; an exception thrown by a handler propagates
            ' out of the operation that triggered the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.SELDALIX_SyncAmlataggingToFundGrpAssignRowChangingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_SyncAmlataggingToFundGrpAssignRowChanging(Me, New SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEvent(CType(e.Row,SELDALIX_SyncAmlataggingToFundGrpAssignRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires after the row has been marked Deleted, so handlers that read current values
            ' from e.Row may fail.
            MyBase.OnRowDeleted(e)
            If (Not (Me.SELDALIX_SyncAmlataggingToFundGrpAssignRowDeletedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_SyncAmlataggingToFundGrpAssignRowDeleted(Me, New SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEvent(CType(e.Row,SELDALIX_SyncAmlataggingToFundGrpAssignRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the row is marked Deleted, while its current values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.SELDALIX_SyncAmlataggingToFundGrpAssignRowDeletingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_SyncAmlataggingToFundGrpAssignRowDeleting(Me, New SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEvent(CType(e.Row,SELDALIX_SyncAmlataggingToFundGrpAssignRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSELDALIX_SyncAmlataggingToFundGrpAssignRow(ByVal row As SELDALIX_SyncAmlataggingToFundGrpAssignRow)
            ' Rows.Remove deletes and accepts the row at once, so it leaves no Deleted row behind
            ' for a later update pass to see; calling Delete on the row would keep it in Rows as
            ' Deleted.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance is built only to read its Namespace and its
            ' serializable schema.
            Dim ds As DsProGenFo = New DsProGenFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how MaxOccurs expresses an unbounded count.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with MaxOccurs left at its default of 1 means exactly one diffgram
            ' element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SELDALIX_SyncAmlataggingToFundGrpAssignDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds schemas for the same target namespace is a duplicate
            ' possible, so the byte comparison runs only in that case.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1, and each candidate is
                    ' serialized into s2 in turn for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated first; otherwise a
                        ' shorter schema would be compared against leftover bytes from the
                        ' previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap precheck; schemas of different length cannot be
                        ' identical, so the byte loop is skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together while the bytes agree. Because the
                            ' lengths are equal, s2 cannot run out before s1. Each read, including
                            ' the mismatching one, moves both positions forward by one.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already in xs and is not added again. For example, with lengths of
                            ' 500 and a mismatch at byte 120, Position stops at 121, which is not
                            ' 500, so the next candidate is tried.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early return as well as on exceptions, so both streams are
                    ' closed on every path out of the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched byte for byte; the
            ' schema is then added to the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TmpFENNODEX_AIMS_TradeImportDataTable
        Inherits Global.System.Data.TypedTableBase(Of TmpFENNODEX_AIMS_TradeImportRow)
        
        ''' <summary>
        ''' The same construction order as the first table: naming, then InitClass inside BeginInit
        ''' and EndInit, so the columns exist before the table is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TmpFENNODEX_AIMS_TradeImport"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' The same rules as the first table's copy constructor: the source needs a DataSet,
            ' and only values that differ from that dataset's values are copied.
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' After the base restores the columns from serialized data, InitVars has to rebind the
            ' cached column fields, because the accessors below return those fields directly.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns a cached field rather than looking the name up in Columns,
        ''' so the field is only as current as the last InitVars call on this instance. A clone
        ''' relies on its own InitVars call for the same reason.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BuySellFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuySellFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalAccIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAccInt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrokerage
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
