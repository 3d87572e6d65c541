' Two typed data tables belong to the DsProAgyBo dataset and give callers typed access to their
' rows. _AgentLendingTaggingCalsavoDataTable defines seven columns and a four-column primary key
' in InitClass. InitVars binds the column fields again after a clone, and rows are added, found by
' key and removed through typed wrappers over Rows. Its OnRow* overrides pass the base DataTable
' events on as typed events. GetTypedTableSchema describes the table to XML serialization and adds
' the dataset's schema to the caller's schema set unless a byte-matching schema is already there.
' Lod_MainDataTable shows its constructors, column accessors, row count and indexer.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _AgentLendingTaggingCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AgentLendingTaggingCalsavoRow)
            
            ''' <summary>
            ''' These typed events are raised only from the OnRow* overrides below, after the base
            ''' DataTable handlers have run. A handler gets the row already cast to
            ''' _AgentLendingTaggingCalsavoRow, together with the DataRowAction that caused the
            ''' event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentLendingTaggingCalsavoRowChanged As _AgentLendingTaggingCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' This event fires before a row is deleted, so handlers can still read the row's
            ''' current values at that point.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentLendingTaggingCalsavoRowDeleting As _AgentLendingTaggingCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' This event fires after the row has been marked Deleted. Reading its current values
            ''' then throws, so a handler must ask for the Original version.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentLendingTaggingCalsavoRowDeleted As _AgentLendingTaggingCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_AgentLendingTaggingCalsavoRow(ByVal row As _AgentLendingTaggingCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_AgentLendingTaggingCalsavoRow(ByVal qAgentCode As String, ByVal qLicenseAgent As String, ByVal qComAssetClass As String, ByVal LicenseType As String, ByVal SharingRate As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String) As _AgentLendingTaggingCalsavoRow
                Dim row1 As _AgentLendingTaggingCalsavoRow = CType(Me.NewRow,_AgentLendingTaggingCalsavoRow)
                ' SharingRate is passed as a Double and KeyInDate as a Date to match the column
                ' types. Values of the wrong type fail when ItemArray converts them.
                Dim columnValuesArray() As Object = New Object() {qAgentCode, qLicenseAgent, qComAssetClass, LicenseType, SharingRate, KeyInDate, KeyInBy}
                row1.ItemArray = columnValuesArray
                ' A duplicate of the four key values, or a null in a required column, makes
                ' Rows.Add throw, and the new row is not kept in the table.
                Me.Rows.Add(row1)
                Return row1
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqAgentCodeqLicenseAgentqComAssetClassLicenseType(ByVal qAgentCode As String, ByVal qLicenseAgent As String, ByVal qComAssetClass As String, ByVal LicenseType As String) As _AgentLendingTaggingCalsavoRow
                ' Rows.Find searches the primary key set by the constraint in InitClass. Values
                ' must be given in the key column order. For example ("A1", "B2", "X", "T")
                ' matches only a row holding exactly those four values, and Nothing is returned
                ' when no row matches.
                Return CType(Me.Rows.Find(New Object() {qAgentCode, qLicenseAgent, qComAssetClass, LicenseType}),_AgentLendingTaggingCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the schema into a new instance made by CreateInstance, but
                ' the column fields of that instance are still Nothing. InitVars binds them to the
                ' cloned columns; without it, code using those fields on the clone would get
                ' Nothing.
                Dim cln As _AgentLendingTaggingCalsavoDataTable = CType(MyBase.Clone,_AgentLendingTaggingCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Clone relies on this override to get a typed instance. If it returned a plain
                ' DataTable, the CType in Clone would fail.
                Return New _AgentLendingTaggingCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnqLicenseAgent = MyBase.Columns("qLicenseAgent")
                Me.columnqComAssetClass = MyBase.Columns("qComAssetClass")
                Me.columnLicenseType = MyBase.Columns("LicenseType")
                Me.columnSharingRate = MyBase.Columns("SharingRate")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are created in this order, and that order fixes the positions used by
                ' ItemArray in Add_AgentLendingTaggingCalsavoRow.
                Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnqLicenseAgent = New Global.System.Data.DataColumn("qLicenseAgent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqLicenseAgent)
                Me.columnqComAssetClass = New Global.System.Data.DataColumn("qComAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqComAssetClass)
                Me.columnLicenseType = New Global.System.Data.DataColumn("LicenseType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLicenseType)
                Me.columnSharingRate = New Global.System.Data.DataColumn("SharingRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSharingRate)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final argument True makes this unique constraint the table's primary key.
                ' Uniqueness applies to the combination of the four columns, so two rows may share
                ' any three of them.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqAgentCode, Me.columnqLicenseAgent, Me.columnqComAssetClass, Me.columnLicenseType}, true))
                ' All four key columns reject DBNull. MaxLength limits string values to 15, 15, 3
                ' and 50 characters, and a longer value is rejected when it is assigned.
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                Me.columnqLicenseAgent.AllowDBNull = false
                Me.columnqLicenseAgent.MaxLength = 15
                Me.columnqComAssetClass.AllowDBNull = false
                Me.columnqComAssetClass.MaxLength = 3
                Me.columnLicenseType.AllowDBNull = false
                Me.columnLicenseType.MaxLength = 50
                ' SharingRate and KeyInDate are required as well, but they have no length limit
                ' because they are not strings. KeyInBy is required and capped at 50 characters.
                Me.columnSharingRate.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_AgentLendingTaggingCalsavoRow() As _AgentLendingTaggingCalsavoRow
                ' The row is returned detached. It counts toward neither Count nor the key check
                ' until it is added with Add_AgentLendingTaggingCalsavoRow.
                Return CType(Me.NewRow,_AgentLendingTaggingCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow calls this builder hook, so every row this table creates is a
                ' _AgentLendingTaggingCalsavoRow. That is why the CType casts on NewRow elsewhere
                ' succeed.
                Return New _AgentLendingTaggingCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the base DataTable, which uses it when it needs
                ' arrays of this table's rows.
                Return GetType(_AgentLendingTaggingCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so plain RowChanged subscribers see the change
                ' before typed ones. The Nothing check skips building the typed event args when no
                ' one has subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me._AgentLendingTaggingCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent _AgentLendingTaggingCalsavoRowChanged(Me, New _AgentLendingTaggingCalsavoRowChangeEvent(CType(e.Row,_AgentLendingTaggingCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' An exception thrown by a RowChanging handler aborts the pending change, so typed
                ' subscribers here can veto an edit or an add.
                MyBase.OnRowChanging(e)
                If (Not (Me._AgentLendingTaggingCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent _AgentLendingTaggingCalsavoRowChanging(Me, New _AgentLendingTaggingCalsavoRowChangeEvent(CType(e.Row,_AgentLendingTaggingCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row passed on here is already in the Deleted state, so it cannot be read
                ' through its current values.
                MyBase.OnRowDeleted(e)
                If (Not (Me._AgentLendingTaggingCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _AgentLendingTaggingCalsavoRowDeleted(Me, New _AgentLendingTaggingCalsavoRowChangeEvent(CType(e.Row,_AgentLendingTaggingCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row is still readable here, because deletion has not yet taken effect.
                MyBase.OnRowDeleting(e)
                If (Not (Me._AgentLendingTaggingCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _AgentLendingTaggingCalsavoRowDeleting(Me, New _AgentLendingTaggingCalsavoRowChangeEvent(CType(e.Row,_AgentLendingTaggingCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_AgentLendingTaggingCalsavoRow(ByVal row As _AgentLendingTaggingCalsavoRow)
                ' Rows.Remove takes the row out of the table entirely instead of marking it
                ' Deleted. A later update pass therefore has no deleted row to send.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the schema type that XML serialization uses for this table. The sequence
                ' allows any number of elements from the XML Schema namespace and requires one
                ' diffgram element. Two fixed attributes record the dataset namespace and this
                ' table's type name.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part be
                ' absent or repeated without limit.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram part keeps the default MaxOccurs of 1, so it must appear exactly
                ' once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_AgentLendingTaggingCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for the same target namespace, each one is
                ' serialized and compared with the dataset schema. A match returns early without
                ' adding anything, which keeps the set from holding the same schema twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written to s1 once. s2 is reused for each
                        ' candidate after being truncated to zero length.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length comparison is a cheap first filter, so candidates of a
                            ' different size never reach the byte loop.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are read one byte at a time until s1 is exhausted
                                ' or a pair of bytes differs. For two equal 3-byte streams the
                                ' loop reads three pairs and stops with Position 3 = Length, which
                                ' counts as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every path, including
                        ' the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when no schemas exist for the namespace or no candidate matched.
                ' The dataset schema is added, and the same type object is returned either way.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class Lod_MainDataTable
            Inherits Global.System.Data.TypedTableBase(Of Lod_MainRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set before InitClass builds the columns. BeginInit and EndInit
                ' bracket the setup so the table treats it as one initialization.
                MyBase.New
                Me.TableName = "Lod_Main"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' This constructor copies table-level settings from another table but no columns
                ' or rows. The source table must belong to a DataSet, because its DataSet
                ' properties are read without a Nothing check.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source dataset's values, so settings that match keep following the dataset.
                ' Locales are compared by their ToString names.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no comparison.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table from serialized data. InitVars then
                ' runs, as it does after Clone in the other table, so the column fields refer to
                ' the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Each column property returns a field that stays Nothing until InitClass or
                    ' InitVars has set it.
                    Return Me.columnAgentCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CovenantCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCovenantCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccPolicyNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccPolicyNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProductCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProductCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClientCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClientCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PremiumModeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPremiumMode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EffectiveDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEffectiveDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RenewalCaseColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRenewalCase
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' qFundCode and SubProduct have their own accessors like the other columns, so callers
            ''' can reach them without a string lookup.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubProductColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubProduct
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As Lod_MainRow
                Get
                    ' The index is zero-based, and an index outside 0 to Count - 1 throws. The
                    ' cast holds because this table's rows are created as Lod_MainRow.
                    Return CType(Me.Rows(index),Lod_MainRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Subscribers receive Lod_Main rows already cast to their typed class, in the same way
            ''' as the typed events on the other table.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event Lod_MainRowChanging As Lod_MainRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event Lod_MainRowChanged As Lod_MainRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
