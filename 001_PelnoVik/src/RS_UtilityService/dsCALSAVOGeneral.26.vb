' Two nested table classes of the dsCALSAVOGeneral DataSet expose rows of a fixed shape, typed
' events and lookups over an ordinary DataTable. The aaDORDAVIORepWizCalsavo table forwards delete
' notifications as typed events, removes rows outright, and supplies the XML schema type used when
' the table is serialized on its own. The aaDORDAVIOBlockedBackDatedLog table defines nine
' required columns keyed by a negative auto-increment LogID, with typed add, find, remove and
' row-event members. Its column fields are filled either by InitClass, which builds the columns on
' a fresh table, or by InitVars, which rebinds them by name after cloning or deserialization. Each
' typed member reads those fields, so one of the two must have run before use.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        Partial Public Class aaDORDAVIORepWizCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIORepWizCalsavoRow)
            
            ''' <summary>
            ''' The base call runs first so plain RowDeleted subscribers are notified, then the
            ''' typed event is raised only when a handler is attached; the cast relies on every row
            ''' of this table being the typed row class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIORepWizCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORepWizCalsavoRowDeleted(Me, New aaDORDAVIORepWizCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORepWizCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the row is marked deleted; the typed event carries the same row and
            ''' action as the base event, and an exception thrown by a handler propagates back to
            ''' the caller of Delete.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIORepWizCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORepWizCalsavoRowDeleting(Me, New aaDORDAVIORepWizCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIORepWizCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row from the table altogether, unlike Delete, so no deleted
            ''' row is left behind for later change tracking.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIORepWizCalsavoRow(ByVal row As aaDORDAVIORepWizCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by the XmlSchemaProvider attribute, this builds the complex type that
            ''' describes the table in XML and makes sure the DataSet's own schema is present in xs,
            ''' adding it only when no matching schema is already there.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                ' The first wildcard admits any number (0 to unbounded) of XML Schema elements, so
                ' an inline schema may precede the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                ' The second wildcard requires one diffgram element, with MaxOccurs left at its
                ' default of one; Lax processing validates it only where a matching declaration is
                ' known.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace and tableTypeName attributes tie this complex type to the
                ' dsCALSAVOGeneral namespace and to this table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIORepWizCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's schema is serialized and compared byte for byte with schemas
                ' already registered under the same target namespace, so repeated calls for
                ' several tables do not add duplicates.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' When the set has nothing under this target namespace there is nothing to
                ' compare, and control goes straight to adding the schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is truncated before each candidate is written, so it holds only
                            ' the current schema's bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules a candidate out cheaply before any byte is
                            ' read; equal lengths lead to a rewind of both streams.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop walks s1 and s2 in step and stops at the end of s1 or
                                ' at the first pair of reads that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, so the existing
                                ' schema is kept, xs is left unchanged and the type is returned at
                                ' once.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit, including
                        ' the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no registered schema matched or the namespace was absent, for
                ' example on the first call with an empty set; the DataSet schema is added and the
                ' same type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOBlockedBackDatedLogDataTable
            Inherits TypedTableBase(Of aaDORDAVIOBlockedBackDatedLogRow)
            
            ''' <summary>
            ''' Each column field caches the DataColumn of the same name; the typed properties below
            ''' and the row class read these instead of looking columns up by name on every access.
            ''' </summary>
            Private columnLogID As DataColumn
            
            Private columnLogDateTime As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnFundCloseDate As DataColumn
            
            Private columnInsertDate As DataColumn
            
            Private columnSubName As DataColumn
            
            Private columnLogDesc As DataColumn
            
            Private columnUserID As DataColumn
            
            Private columnIPAddress As DataColumn
            
            ''' <summary>
            ''' Creates an empty table with all nine columns; BeginInit and EndInit bracket
            ''' InitClass so the columns and the key constraint are applied as one initialization.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOBlockedBackDatedLog"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies the name and the settings that differ from the source's DataSet, but creates
            ''' no columns, so the column fields stay Nothing until InitVars runs; table.DataSet
            ''' must not be Nothing, or the comparisons throw.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so only a locale with a different
                ' name is copied across.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the columns from the serialized data; InitVars then
            ''' binds the cached fields to them, since InitClass is not called on this path.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LogIDColumn() As DataColumn
                Get
                    Return Me.columnLogID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LogDateTimeColumn() As DataColumn
                Get
                    Return Me.columnLogDateTime
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCloseDateColumn() As DataColumn
                Get
                    Return Me.columnFundCloseDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InsertDateColumn() As DataColumn
                Get
                    Return Me.columnInsertDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubNameColumn() As DataColumn
                Get
                    Return Me.columnSubName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LogDescColumn() As DataColumn
                Get
                    Return Me.columnLogDesc
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UserIDColumn() As DataColumn
                Get
                    Return Me.columnUserID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IPAddressColumn() As DataColumn
                Get
                    Return Me.columnIPAddress
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count; Browsable(false) keeps it out of designer property grids.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes Rows by position and casts to the typed row; an index outside 0 to Count-1
            ''' throws from the row collection.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOBlockedBackDatedLogRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOBlockedBackDatedLogRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the OnRow overrides below, each with the row
            ''' cast to aaDORDAVIOBlockedBackDatedLogRow and the action from the base event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBlockedBackDatedLogRowChanging As aaDORDAVIOBlockedBackDatedLogRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBlockedBackDatedLogRowChanged As aaDORDAVIOBlockedBackDatedLogRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBlockedBackDatedLogRowDeleting As aaDORDAVIOBlockedBackDatedLogRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOBlockedBackDatedLogRowDeleted As aaDORDAVIOBlockedBackDatedLogRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that already exists; it must come from this table's NewRow and must not
            ''' already belong to a table, or Rows.Add throws.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOBlockedBackDatedLogRow(ByVal row As aaDORDAVIOBlockedBackDatedLogRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call and returns it, so the caller can read the
            ''' LogID the table assigned.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOBlockedBackDatedLogRow(ByVal LogDateTime As Date, ByVal qFundCode As String, ByVal FundCloseDate As Date, ByVal InsertDate As Date, ByVal SubName As String, ByVal LogDesc As String, ByVal UserID As String, ByVal IPAddress As String) As aaDORDAVIOBlockedBackDatedLogRow
                Dim rowaaDORDAVIOBlockedBackDatedLogRow As aaDORDAVIOBlockedBackDatedLogRow = CType(Me.NewRow,aaDORDAVIOBlockedBackDatedLogRow)
                ' The array order must match the column order set up in InitClass; the leading
                ' Nothing leaves LogID to the auto-increment, so the first row added gets -1, the
                ' next -2.
                Dim columnValuesArray() As Object = New Object() {Nothing, LogDateTime, qFundCode, FundCloseDate, InsertDate, SubName, LogDesc, UserID, IPAddress}
                ' Values are checked as they are assigned, so a qFundCode longer than 15
                ' characters or a SubName longer than 30 is rejected before the row is added.
                rowaaDORDAVIOBlockedBackDatedLogRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIOBlockedBackDatedLogRow)
                Return rowaaDORDAVIOBlockedBackDatedLogRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches the primary key set by Constraint1 in InitClass; it returns
            ''' Nothing when no row has that LogID.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByLogID(ByVal LogID As Integer) As aaDORDAVIOBlockedBackDatedLogRow
                Return CType(Me.Rows.Find(New Object() {LogID}),aaDORDAVIOBlockedBackDatedLogRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure into a new instance, and InitVars then points
            ''' the column fields at the columns that instance holds under these names.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As aaDORDAVIOBlockedBackDatedLogDataTable = CType(MyBase.Clone,aaDORDAVIOBlockedBackDatedLogDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this whenever it needs a new instance, for example during
            ''' Clone, so copies are of this typed class rather than a plain DataTable.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New aaDORDAVIOBlockedBackDatedLogDataTable()
            End Function
            
            ''' <summary>
            ''' Each lookup is by column name, so renaming a column in InitClass without changing it
            ''' here leaves the matching field Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnLogID = MyBase.Columns("LogID")
                Me.columnLogDateTime = MyBase.Columns("LogDateTime")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundCloseDate = MyBase.Columns("FundCloseDate")
                Me.columnInsertDate = MyBase.Columns("InsertDate")
                Me.columnSubName = MyBase.Columns("SubName")
                Me.columnLogDesc = MyBase.Columns("LogDesc")
                Me.columnUserID = MyBase.Columns("UserID")
                Me.columnIPAddress = MyBase.Columns("IPAddress")
            End Sub
            
            ''' <summary>
            ''' Columns are added in the order that gives them their ordinals, which
            ''' AddaaDORDAVIOBlockedBackDatedLogRow relies on when it fills ItemArray by position.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnLogID = New DataColumn("LogID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLogID)
                Me.columnLogDateTime = New DataColumn("LogDateTime", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLogDateTime)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundCloseDate = New DataColumn("FundCloseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCloseDate)
                Me.columnInsertDate = New DataColumn("InsertDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInsertDate)
                Me.columnSubName = New DataColumn("SubName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubName)
                Me.columnLogDesc = New DataColumn("LogDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLogDesc)
                Me.columnUserID = New DataColumn("UserID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUserID)
                Me.columnIPAddress = New DataColumn("IPAddress", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIPAddress)
                ' The final true makes this unique constraint the primary key, which is what
                ' FindByLogID needs.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnLogID}, true))
                Me.columnLogID.AutoIncrement = true
                ' Seed -1 and step -1 give locally added rows -1, -2, -3 and so on, so their keys
                ' cannot equal any zero or positive LogID held in the table.
                Me.columnLogID.AutoIncrementSeed = -1
                Me.columnLogID.AutoIncrementStep = -1
                Me.columnLogID.AllowDBNull = false
                ' Once a row is in the table, assigning LogID throws; the value comes from the
                ' auto-increment or from loaded data.
                Me.columnLogID.ReadOnly = true
                Me.columnLogID.Unique = true
                ' Every column disallows nulls, so a row added with any column left unset or null
                ' is rejected when it is added.
                Me.columnLogDateTime.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' Assigning a string longer than a column's MaxLength throws; the limits are 15
                ' for qFundCode, 30 for SubName, 50 for UserID and 200 for IPAddress.
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundCloseDate.AllowDBNull = false
                Me.columnInsertDate.AllowDBNull = false
                Me.columnSubName.AllowDBNull = false
                Me.columnSubName.MaxLength = 30
                Me.columnLogDesc.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so LogDesc has no practical length limit.
                Me.columnLogDesc.MaxLength = 2147483647
                Me.columnUserID.AllowDBNull = false
                Me.columnUserID.MaxLength = 50
                Me.columnIPAddress.AllowDBNull = false
                Me.columnIPAddress.MaxLength = 200
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOBlockedBackDatedLogRow() As aaDORDAVIOBlockedBackDatedLogRow
                Return CType(Me.NewRow,aaDORDAVIOBlockedBackDatedLogRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row this table creates is built here. That is why the casts to
                ' aaDORDAVIOBlockedBackDatedLogRow elsewhere succeed.
                Return New aaDORDAVIOBlockedBackDatedLogRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type this table produces, matching the rows created
            ''' by NewRowFromBuilder.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIOBlockedBackDatedLogRow)
            End Function
            
            ''' <summary>
            ''' Raised after an add, change, commit or similar action completes; e.Action tells
            ''' handlers which one happened.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOBlockedBackDatedLogRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBlockedBackDatedLogRowChanged(Me, New aaDORDAVIOBlockedBackDatedLogRowChangeEvent(CType(e.Row,aaDORDAVIOBlockedBackDatedLogRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the change is applied; an exception from a handler propagates to the
            ''' code that made the change.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOBlockedBackDatedLogRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBlockedBackDatedLogRowChanging(Me, New aaDORDAVIOBlockedBackDatedLogRowChangeEvent(CType(e.Row,aaDORDAVIOBlockedBackDatedLogRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after the row is marked deleted, with the same row and action as the base
            ''' RowDeleted event.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOBlockedBackDatedLogRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBlockedBackDatedLogRowDeleted(Me, New aaDORDAVIOBlockedBackDatedLogRowChangeEvent(CType(e.Row,aaDORDAVIOBlockedBackDatedLogRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the row is marked deleted, after any plain RowDeleting subscribers
            ''' have run.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOBlockedBackDatedLogRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOBlockedBackDatedLogRowDeleting(Me, New aaDORDAVIOBlockedBackDatedLogRowChangeEvent(CType(e.Row,aaDORDAVIOBlockedBackDatedLogRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Detaches the row completely rather than marking it deleted, so no deleted row
            ''' remains to be tracked.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOBlockedBackDatedLogRow(ByVal row As aaDORDAVIOBlockedBackDatedLogRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
