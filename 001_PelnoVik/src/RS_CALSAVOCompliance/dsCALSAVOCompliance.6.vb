' Defines typed in-memory tables nested in the dsCALSAVOCompliance DataSet. The first holds
' transaction limit rows keyed by qUserID, ComplianceAssetClass and Type; the second holds tier
' rows with an amount and flags. InitClass builds each table's columns and constraints. InitVars
' points the cached column fields at columns that already exist, for use after cloning or
' deserialization. Row change and delete notifications from the base DataTable are re-raised as
' typed events when a handler is attached. GetTypedTableSchema supplies the XML schema used for
' serialization, and adds the DataSet's schema to the set only when no byte-identical one is
' already present.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOCompliance
    
    Partial Public Class dsCALSAVOCompliance
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _Limit_TransactionLimitCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _Limit_TransactionLimitCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base handling has run, with the row cast to the
            ''' typed row class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _Limit_TransactionLimitCalsavoRowDeleted As _Limit_TransactionLimitCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow or New_Limit_TransactionLimitCalsavoRow.
            ''' Rows.Add then enforces the composite key and the non-null rules, so adding a second
            ''' row with the same qUserID, ComplianceAssetClass and Type fails with a constraint
            ''' exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_Limit_TransactionLimitCalsavoRow(ByVal row As _Limit_TransactionLimitCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_Limit_TransactionLimitCalsavoRow(ByVal qUserID As String, ByVal ComplianceAssetClass As String, ByVal Type As String, ByVal Threshold As Double, ByVal TransactionLimit As Double, ByVal AdditionalLimit As Double, ByVal CheckLevel As Integer, ByVal ActiveFlag As Boolean, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _Limit_TransactionLimitCalsavoRow
                Dim row_Limit_TransactionLimitCalsavoRow As _Limit_TransactionLimitCalsavoRow = CType(Me.NewRow,_Limit_TransactionLimitCalsavoRow)
                ' ItemArray assigns by position, so this order must match the column order created
                ' in InitClass. For example, ("u1", "A", "T", 100.0, 500.0, 0.0, 1, True, d, "k")
                ' puts "u1" in qUserID and 500.0 in TransactionLimit. Swapping two arguments of
                ' the same type would silently store them in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {qUserID, ComplianceAssetClass, Type, Threshold, TransactionLimit, AdditionalLimit, CheckLevel, ActiveFlag, KeyInDate, KeyInBy}
                ' Each value is converted to its column's type and checked against MaxLength here,
                ' before the row joins the table. A bad value fails at this point and the row is
                ' never added.
                row_Limit_TransactionLimitCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_Limit_TransactionLimitCalsavoRow)
                Return row_Limit_TransactionLimitCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqUserIDComplianceAssetClassType(ByVal qUserID As String, ByVal ComplianceAssetClass As String, ByVal Type As String) As _Limit_TransactionLimitCalsavoRow
                ' Find searches the primary key set by the unique constraint in InitClass, so the
                ' key array must follow its column order: qUserID, ComplianceAssetClass, Type.
                ' When no row matches, Find returns Nothing and the cast passes that through.
                Return CType(Me.Rows.Find(New Object() {qUserID, ComplianceAssetClass, Type}),_Limit_TransactionLimitCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a new instance obtained from
                ' CreateInstance. InitVars then re-reads the column fields by name from the
                ' clone's own Columns collection, so the typed column properties of the clone do
                ' not point at the source table's columns.
                Dim cln As _Limit_TransactionLimitCalsavoDataTable = CType(MyBase.Clone,_Limit_TransactionLimitCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning the typed class here makes the base Clone and Copy produce this type,
                ' which the cast in Clone depends on.
                Return New _Limit_TransactionLimitCalsavoDataTable()
            End Function
            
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
                ' The final True makes this composite unique constraint the table's primary key.
                ' That key is what Rows.Find uses in FindByqUserIDComplianceAssetClassType, and no
                ' two rows may share all three values.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqUserID, Me.columnComplianceAssetClass, Me.columnType}, true))
                Me.columnqUserID.AllowDBNull = false
                ' Strings longer than MaxLength are rejected when the value is set: 50 characters
                ' here, 10 for ComplianceAssetClass and 20 for Type.
                Me.columnqUserID.MaxLength = 50
                Me.columnComplianceAssetClass.AllowDBNull = false
                Me.columnComplianceAssetClass.MaxLength = 10
                Me.columnType.AllowDBNull = false
                Me.columnType.MaxLength = 20
                ' Every column is non-null. A row from New_Limit_TransactionLimitCalsavoRow must
                ' have all ten values set before it is added, or Rows.Add throws.
                Me.columnThreshold.AllowDBNull = false
                Me.columnTransactionLimit.AllowDBNull = false
                Me.columnAdditionalLimit.AllowDBNull = false
                Me.columnCheckLevel.AllowDBNull = false
                Me.columnActiveFlag.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_Limit_TransactionLimitCalsavoRow() As _Limit_TransactionLimitCalsavoRow
                ' The returned row is detached and empty. It must be filled and then passed to
                ' Add_Limit_TransactionLimitCalsavoRow to become part of the table.
                Return CType(Me.NewRow,_Limit_TransactionLimitCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this, which is why the casts of NewRow to the typed row
                ' class succeed.
                Return New _Limit_TransactionLimitCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class to use when it builds typed row arrays.
                Return GetType(_Limit_TransactionLimitCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handling runs first so that plain RowChanged subscribers are notified
                ' too. The typed event args are then built only when a typed handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me._Limit_TransactionLimitCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent _Limit_TransactionLimitCalsavoRowChanged(Me, New _Limit_TransactionLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TransactionLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the change is applied. An exception thrown by a handler here
                ' propagates to the caller and stops the change, which makes this event a place
                ' for validation.
                MyBase.OnRowChanging(e)
                If (Not (Me._Limit_TransactionLimitCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent _Limit_TransactionLimitCalsavoRowChanging(Me, New _Limit_TransactionLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TransactionLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' When this fires, the row is already in the Deleted state. Handlers reading its
                ' current column values will get an exception and need the Original row version
                ' instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me._Limit_TransactionLimitCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _Limit_TransactionLimitCalsavoRowDeleted(Me, New _Limit_TransactionLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TransactionLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before deletion, while the row's current values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me._Limit_TransactionLimitCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _Limit_TransactionLimitCalsavoRowDeleting(Me, New _Limit_TransactionLimitCalsavoRowChangeEvent(CType(e.Row,_Limit_TransactionLimitCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_Limit_TransactionLimitCalsavoRow(ByVal row As _Limit_TransactionLimitCalsavoRow)
                ' Rows.Remove takes the row out of the table entirely instead of marking it
                ' Deleted. A later database update therefore has no deleted row to act on.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how the schema object model expresses an unbounded maximum.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs of 1 makes the diffgram content required, while the XML Schema
                ' wildcard above is optional.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_Limit_TransactionLimitCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Each schema already registered under the same target namespace is written to
                ' bytes and compared with the DataSet's schema. A match returns early, so the same
                ' schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate, so it is truncated before each
                            ' write.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte length cannot be equal, so the
                            ' byte-by-byte comparison runs only when the lengths agree.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together, and the loop stops at the first
                                ' pair of bytes that differ. For example, with two 1200-byte
                                ' schemas that differ at index 39, Position ends at 40 rather than
                                ' 1200, and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position reaching the full length of s1 is the test for a match,
                                ' and in that case the schema set is left unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the target namespace is absent or no registered schema matched.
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
            ''' Cached column references returned by the Column properties below. They are assigned
            ''' by InitClass or InitVars, so the typed accessors avoid looking columns up by name.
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
                ' BeginInit and EndInit bracket InitClass, so column and constraint setup is
                ' completed as a unit when EndInit runs.
                MyBase.New
                Me.TableName = "aaDORDAVIOThresholdTierCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name string, not by reference.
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
            
            ''' <summary>
            ''' Browsable(False) hides this from designer property grids. The value is Rows.Count,
            ''' which also counts rows marked Deleted but not yet accepted.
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
            ''' As the default property, this allows table(i) to return a typed row. An index
            ''' outside 0 to Count - 1 throws from the Rows indexer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOThresholdTierCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOThresholdTierCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed notifications for row changes and deletions in this table. Subscribers receive
            ''' the row already cast to aaDORDAVIOThresholdTierCalsavoRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOThresholdTierCalsavoRowChanging As aaDORDAVIOThresholdTierCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOThresholdTierCalsavoRowChanged As aaDORDAVIOThresholdTierCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOThresholdTierCalsavoRowDeleting As aaDORDAVIOThresholdTierCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOThresholdTierCalsavoRowDeleted As aaDORDAVIOThresholdTierCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOThresholdTierCalsavoRow(ByVal row As aaDORDAVIOThresholdTierCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
