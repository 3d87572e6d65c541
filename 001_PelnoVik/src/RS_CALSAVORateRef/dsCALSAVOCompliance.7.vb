' Two strongly typed DataTable classes nested in the dsCALSAVOCompliance DataSet. Each table turns
' the untyped DataTable API into typed members: column properties, row factories, and add, find
' and remove helpers. Each also re-raises the base row events as events that carry the typed row.
' _Limit_TransactionLimitCalsavoDataTable is keyed on the composite of qUserID,
' ComplianceAssetClass and Type, and its Find helper and the ItemArray order in its Add helper
' both depend on the column order set in InitClass. After MyBase.Clone or deserialization,
' InitVars must rebind the private column fields by name. GetTypedTableSchema adds the DataSet
' schema to an XmlSchemaSet only if no byte-identical copy is already registered.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOCompliance
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _Limit_TransactionLimitCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _Limit_TransactionLimitCalsavoRow)
            
            ''' <summary>
            ''' Raised by OnRowChanged once the base class has finished handling a committed row
            ''' change, so handlers receive the typed row together with the DataRowAction that
            ''' caused it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_TransactionLimitCalsavoRowChanged As _Limit_TransactionLimitCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleting before the row is marked deleted, so handlers can still read
            ''' the row's current field values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_TransactionLimitCalsavoRowDeleting As _Limit_TransactionLimitCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleted after the row state has become Deleted; from then on, reading
            ''' its fields needs DataRowVersion.Original or the read throws.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_TransactionLimitCalsavoRowDeleted As _Limit_TransactionLimitCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row must have been created by this table, through NewRow or
            ''' New_Limit_TransactionLimitCalsavoRow, because DataRowCollection.Add rejects a row
            ''' that belongs to another table. The key and non-null rules set up in InitClass are
            ''' checked at this point.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_Limit_TransactionLimitCalsavoRow(ByVal row As _Limit_TransactionLimitCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_Limit_TransactionLimitCalsavoRow(ByVal qUserID As String, ByVal ComplianceAssetClass As String, ByVal Type As String, ByVal Threshold As Double, ByVal TransactionLimit As Double, ByVal AdditionalLimit As Double, ByVal CheckLevel As Integer, ByVal ActiveFlag As Boolean, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _Limit_TransactionLimitCalsavoRow
                ' NewRow routes through NewRowFromBuilder, so the detached row is already the
                ' typed row class and the CType cast cannot fail.
                Dim row_Limit_TransactionLimitCalsavoRow As _Limit_TransactionLimitCalsavoRow = CType(Me.NewRow,_Limit_TransactionLimitCalsavoRow)
                ' ItemArray assigns values by position, so this array must follow the column order
                ' of InitClass: qUserID goes to column 0 and KeyInBy to column 9. Reordering
                ' columns there without reordering this array puts values in the wrong columns or
                ' fails type conversion.
                Dim columnValuesArray() As Object = New Object() {qUserID, ComplianceAssetClass, Type, Threshold, TransactionLimit, AdditionalLimit, CheckLevel, ActiveFlag, KeyInDate, KeyInBy}
                row_Limit_TransactionLimitCalsavoRow.ItemArray = columnValuesArray
                ' Adding the row enforces Constraint1. A second row with the same qUserID,
                ' ComplianceAssetClass and Type throws ConstraintException and is not added.
                Me.Rows.Add(row_Limit_TransactionLimitCalsavoRow)
                Return row_Limit_TransactionLimitCalsavoRow
            End Function
            
            ''' <summary>
            ''' Rows.Find works only because Constraint1 is a primary key. Its argument values must
            ''' be given in key column order, and it returns Nothing when no row matches under the
            ''' table's CaseSensitive setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqUserIDComplianceAssetClassType(ByVal qUserID As String, ByVal ComplianceAssetClass As String, ByVal Type As String) As _Limit_TransactionLimitCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qUserID, ComplianceAssetClass, Type}),_Limit_TransactionLimitCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema but no rows, and it builds the copy through
                ' CreateInstance, so the result is this typed class, but its private column fields
                ' start out empty.
                Dim cln As _Limit_TransactionLimitCalsavoDataTable = CType(MyBase.Clone,_Limit_TransactionLimitCalsavoDataTable)
                ' Without this call, every column property of the clone would return Nothing even
                ' though the clone's Columns collection holds the columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class whenever it needs a fresh table of the same kind, for
            ''' example in Clone, so copies stay typed instead of becoming plain DataTables.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New _Limit_TransactionLimitCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks columns up by name instead of creating them, for use when the schema already
            ''' exists, as after Clone. If a name does not match, Columns returns Nothing and the
            ''' field stays Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqUserID = MyBase.Columns("qUserID")
                Me.columnComplianceAssetClass = MyBase.Columns("ComplianceAssetClass")
                Me.columnType = MyBase.Columns("Type")
                Me.columnThreshold = MyBase.Columns("Threshold")
                Me.columnTransactionLimit = MyBase.Columns("TransactionLimit")
                Me.columnAdditionalLimit = MyBase.Columns("AdditionalLimit")
                Me.columnCheckLevel = MyBase.Columns("CheckLevel")
                Me.columnActiveFlag = MyBase.Columns("ActiveFlag")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes their positions, and
                ' Add_Limit_TransactionLimitCalsavoRow relies on those positions.
                Me.columnqUserID = New Global.System.Data.DataColumn("qUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUserID)
                Me.columnComplianceAssetClass = New Global.System.Data.DataColumn("ComplianceAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnComplianceAssetClass)
                Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnType)
                Me.columnThreshold = New Global.System.Data.DataColumn("Threshold", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnThreshold)
                Me.columnTransactionLimit = New Global.System.Data.DataColumn("TransactionLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTransactionLimit)
                Me.columnAdditionalLimit = New Global.System.Data.DataColumn("AdditionalLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAdditionalLimit)
                Me.columnCheckLevel = New Global.System.Data.DataColumn("CheckLevel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckLevel)
                Me.columnActiveFlag = New Global.System.Data.DataColumn("ActiveFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActiveFlag)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this unique constraint the table's PrimaryKey, which Find
                ' needs. For example, ("A","X","T1") and ("A","X","T2") can coexist, but a second
                ' ("A","X","T1") is rejected.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqUserID, Me.columnComplianceAssetClass, Me.columnType}, true))
                ' MaxLength is enforced when a value is set: assigning a qUserID longer than 50
                ' characters throws instead of being truncated.
                Me.columnqUserID.AllowDBNull = false
                Me.columnqUserID.MaxLength = 50
                Me.columnComplianceAssetClass.AllowDBNull = false
                Me.columnComplianceAssetClass.MaxLength = 10
                Me.columnType.AllowDBNull = false
                Me.columnType.MaxLength = 20
                ' These columns have no default value, so a row left with DBNull in any of them
                ' throws NoNullAllowedException when added, not when created.
                Me.columnThreshold.AllowDBNull = false
                Me.columnTransactionLimit.AllowDBNull = false
                Me.columnAdditionalLimit.AllowDBNull = false
                Me.columnCheckLevel.AllowDBNull = false
                Me.columnActiveFlag.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached row. Until it is filled in and passed to
            ''' Add_Limit_TransactionLimitCalsavoRow, it is not in Rows, is not counted, and cannot
            ''' be found.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_Limit_TransactionLimitCalsavoRow() As _Limit_TransactionLimitCalsavoRow
                Return CType(Me.NewRow,_Limit_TransactionLimitCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this method with a builder, so every row the table creates is
            ''' the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New _Limit_TransactionLimitCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' The base class uses this type when it creates arrays of rows, so such arrays hold
            ''' the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_Limit_TransactionLimitCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call raises the untyped RowChanged event first, so a subscriber to both
                ' events sees the untyped one before the typed one.
                MyBase.OnRowChanged(e)
                ' Checking the event's backing delegate skips creating the typed event-args object
                ' when no handler is attached.
                If (Not (Me._Limit_TransactionLimitCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent _Limit_TransactionLimitCalsavoRowChanged(Me, New _Limit_TransactionLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TransactionLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Changing events fire before the change is committed. A handler that throws here
                ' stops the change from taking effect.
                MyBase.OnRowChanging(e)
                If (Not (Me._Limit_TransactionLimitCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent _Limit_TransactionLimitCalsavoRowChanging(Me, New _Limit_TransactionLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TransactionLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me._Limit_TransactionLimitCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _Limit_TransactionLimitCalsavoRowDeleted(Me, New _Limit_TransactionLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TransactionLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base deletion handling runs first, then typed subscribers are notified while
                ' the row is still readable.
                MyBase.OnRowDeleting(e)
                If (Not (Me._Limit_TransactionLimitCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _Limit_TransactionLimitCalsavoRowDeleting(Me, New _Limit_TransactionLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TransactionLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that deletion at once, so unlike row.Delete
            ''' it leaves no pending deleted row behind to send to a data source.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_Limit_TransactionLimitCalsavoRow(ByVal row As _Limit_TransactionLimitCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes a serialized table as optional XML Schema content followed by one diffgram
            ''' element. The method also makes sure the set holds the DataSet schema, whose types
            ''' that content refers to.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
                ' Zero or more elements in the XML Schema namespace, processed laxly, which allows
                ' an inline schema to precede the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs keeps its default of 1, so exactly one diffgram element carrying the
                ' row data must follow.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Both attributes have fixed values, so a reader can tell which DataSet namespace
                ' and which typed table class the XML belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_Limit_TransactionLimitCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when the set already holds schemas for this target namespace is a
                ' comparison needed; otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1, and each candidate is
                        ' written into s2 after SetLength(0) clears whatever the previous
                        ' candidate left.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules out a candidate without reading any bytes,
                            ' and resetting both positions is needed because the writes left them
                            ' at the end of each stream.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test, and the loop stops at
                                ' the first mismatch or when s1 is used up.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means every byte matched. For example,
                                ' with two 500-byte streams that first differ at the 120th byte,
                                ' the loop ends with Position 120, so the next candidate is tried.
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already registered, so the method
                                    ' returns without adding a duplicate.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This point is reached when the namespace is absent or no registered schema
                ' matched byte for byte. The type is returned in either case.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOThresholdTierCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOThresholdTierCalsavoRow)
            
            ''' <summary>
            ''' Backing field for qTierIDColumn. It is set when the columns are created by InitClass
            ''' in the constructor, or rebound by InitVars after deserialization, and the other
            ''' column fields below follow the same rule.
            ''' </summary>
            Private columnqTierID As Global.System.Data.DataColumn
            
            Private columnAmount As Global.System.Data.DataColumn
            
            Private columnTriggerFlag As Global.System.Data.DataColumn
            
            Private columnActiveFlag As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass runs, so the columns and constraints are
                ' created in a table that already carries its final name.
                Me.TableName = "aaDORDAVIOThresholdTierCalsavo"
                ' BeginInit and EndInit bracket the schema setup in InitClass, so the table
                ' completes its initialization only once the whole schema is in place.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies settings from an existing table without creating any columns. The source
                ' table must belong to a DataSet, because its settings are compared with that
                ' DataSet's settings.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source DataSet's values, so matching values stay inherited from whichever
                ' DataSet this table later joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string form, that is, by culture name rather
                ' than by object identity.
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
                ' The base constructor restores columns and rows from the serialized data, and
                ' InitVars then rebinds the column fields that the column properties return.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTierIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTierID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TriggerFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTriggerFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActiveFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnActiveFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows marked deleted but not yet accepted are still in Rows, so they are
                    ' included in this count.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOThresholdTierCalsavoRow
                Get
                    ' The index is zero-based and read straight from Rows, so an index at or
                    ' beyond Count throws instead of returning Nothing.
                    Return CType(Me.Rows(index),aaDORDAVIOThresholdTierCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging, raised before a change to one of this table's rows
            ''' is committed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOThresholdTierCalsavoRowChanging As aaDORDAVIOThresholdTierCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowChanged, raised after a change to one of this table's rows
            ''' has been committed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOThresholdTierCalsavoRowChanged As aaDORDAVIOThresholdTierCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
