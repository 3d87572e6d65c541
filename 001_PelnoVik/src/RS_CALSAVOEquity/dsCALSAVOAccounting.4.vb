' Defines two typed tables of the dsCALSAVOAccounting DataSet: a payment-mode table with four
' columns keyed by a string id, and a chart table with fourteen cached column references. Each
' table builds its columns in InitClass between BeginInit and EndInit. Clone and the deserializing
' constructor instead call InitVars, which looks the column fields up again by name. Rows come
' from NewRow, which routes through NewRowFromBuilder so that every row is of the table's typed
' row class. The base row events are re-raised as typed events. GetTypedTableSchema gives XML
' serialization a schema type and adds the DataSet's schema to the caller's set only when an equal
' copy is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_CALSAVOEquity
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOPaymentModeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOPaymentModeCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base handlers have run, before the row is marked
            ''' deleted, so handlers can still read its current values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOPaymentModeCalsavoRowDeleting As aaDORDAVIOPaymentModeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row is marked deleted; reading current values from
            ''' e.Row at that point throws, so handlers should use the original version.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOPaymentModeCalsavoRowDeleted As aaDORDAVIOPaymentModeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller has already filled, unlike the overload below, which builds
            ''' the row from arguments.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOPaymentModeCalsavoRow(ByVal row As aaDORDAVIOPaymentModeCalsavoRow)
                ' The row must come from NewaaDORDAVIOPaymentModeCalsavoRow on this table. Rows.Add rejects
                ' a row that already belongs to this or another table.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call and returns it, so callers need not go
            ''' through NewaaDORDAVIOPaymentModeCalsavoRow and Rows.Add themselves.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOPaymentModeCalsavoRow(ByVal qPaymentModeID As String, ByVal PaymentModeDesc As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOPaymentModeCalsavoRow
                ' NewRow goes through NewRowFromBuilder, which is why this cast to the typed row
                ' succeeds.
                Dim rowaaDORDAVIOPaymentModeCalsavoRow As aaDORDAVIOPaymentModeCalsavoRow = CType(Me.NewRow,aaDORDAVIOPaymentModeCalsavoRow)
                ' Values are matched to columns by position, so their order must follow the column
                ' order in InitClass (id, description, date, key-in-by). For example, ("CSH",
                ' "Cash", Today, "u1") puts "CSH" in qPaymentModeID and "u1" in KeyInBy. If the
                ' columns in InitClass are reordered, values go to the wrong columns without any
                ' compile error.
                Dim columnValuesArray() As Object = New Object() {qPaymentModeID, PaymentModeDesc, KeyInDate, KeyInBy}
                ' Assigning the array runs the column checks from InitClass. A value that cannot
                ' convert to the column type, or an id longer than the five-character MaxLength,
                ' makes the call throw before the row is attached.
                rowaaDORDAVIOPaymentModeCalsavoRow.ItemArray = columnValuesArray
                ' Adding enforces the primary key. A second row with an existing qPaymentModeID
                ' throws ConstraintException and is not added. On success, OnRowChanging and
                ' OnRowChanged fire with action Add.
                Me.Rows.Add(rowaaDORDAVIOPaymentModeCalsavoRow)
                Return rowaaDORDAVIOPaymentModeCalsavoRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the primary key declared in InitClass. Returns Nothing when no row
            ''' has that id. Whether matching ignores letter case follows the table's CaseSensitive
            ''' setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqPaymentModeID(ByVal qPaymentModeID As String) As aaDORDAVIOPaymentModeCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qPaymentModeID}),aaDORDAVIOPaymentModeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema but not the rows, and builds the copy through
                ' CreateInstance. InitVars then points the copy's column fields at the copy's own
                ' columns, so its typed column access does not read another table's columns.
                Dim cln As aaDORDAVIOPaymentModeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOPaymentModeCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this when it clones or copies the table, so the result is
                ' of this typed class rather than a plain DataTable.
                Return New aaDORDAVIOPaymentModeCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks the columns up by name, so these names must match those given in
                ' InitClass. A name that is not found leaves its field as Nothing, because the
                ' collection returns Nothing for an unknown name.
                Me.columnqPaymentModeID = MyBase.Columns("qPaymentModeID")
                Me.columnPaymentModeDesc = MyBase.Columns("PaymentModeDesc")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here sets their positions, which the
                ' array-based Add overload depends on.
                Me.columnqPaymentModeID = New Global.System.Data.DataColumn("qPaymentModeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPaymentModeID)
                Me.columnPaymentModeDesc = New Global.System.Data.DataColumn("PaymentModeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentModeDesc)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final argument makes this unique constraint the table's primary key, which
                ' is the key FindByqPaymentModeID searches.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqPaymentModeID}, true))
                ' The id is required and unique, at most five characters. A longer string is
                ' rejected when it is assigned to the column.
                Me.columnqPaymentModeID.AllowDBNull = false
                Me.columnqPaymentModeID.Unique = true
                Me.columnqPaymentModeID.MaxLength = 5
                ' Every row needs a description of at most 50 characters. KeyInDate has no limits
                ' and may be null, and KeyInBy may be null with at most 20 characters.
                Me.columnPaymentModeDesc.AllowDBNull = false
                Me.columnPaymentModeDesc.MaxLength = 50
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOPaymentModeCalsavoRow() As aaDORDAVIOPaymentModeCalsavoRow
                ' The returned row is detached: it has the table's schema and default values but
                ' is not in Rows until it is passed to an Add overload.
                Return CType(Me.NewRow,aaDORDAVIOPaymentModeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow calls this, so every row the table creates is an
                ' aaDORDAVIOPaymentModeCalsavoRow, and the casts in this class and in the event
                ' overrides hold.
                Return New aaDORDAVIOPaymentModeCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row class to use when it builds arrays of rows for
                ' this table.
                Return GetType(aaDORDAVIOPaymentModeCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so plain RowChanged handlers run before the typed
                ' event. The Nothing check on the event's backing field skips building event
                ' arguments when no typed handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOPaymentModeCalsavoRowChangedEvent) Is Nothing) Then
                    ' Wraps the base event data in the typed argument, casting the row and passing
                    ' the action (Add, Change, Commit and so on) through unchanged.
                    RaiseEvent aaDORDAVIOPaymentModeCalsavoRowChanged(Me, New aaDORDAVIOPaymentModeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOPaymentModeCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the change takes effect. An exception thrown by a handler here
                ' propagates out of the operation that triggered it.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOPaymentModeCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOPaymentModeCalsavoRowChanging(Me, New aaDORDAVIOPaymentModeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOPaymentModeCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same forwarding pattern for a completed deletion: base handlers first, then the
                ' typed Deleted event if anyone listens.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOPaymentModeCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOPaymentModeCalsavoRowDeleted(Me, New aaDORDAVIOPaymentModeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOPaymentModeCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same forwarding pattern before a deletion, while the row's values can still be
                ' read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOPaymentModeCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOPaymentModeCalsavoRowDeleting(Me, New aaDORDAVIOPaymentModeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOPaymentModeCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOPaymentModeCalsavoRow(ByVal row As aaDORDAVIOPaymentModeCalsavoRow)
                ' Removes the row from the collection outright instead of marking it deleted, so
                ' no deleted row remains for a later update to act on. Deleting and Deleted events
                ' still fire.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Used through the XmlSchemaProvider attribute on the table classes to describe
                ' the table type for XML serialization. It returns a complex type and, as a side
                ' effect, makes sure the whole DataSet schema is in xs.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance supplies the namespace and full schema; its data is not
                ' used.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' First wildcard: zero or more elements from the XML Schema namespace, which carry
                ' an inline schema. Lax processing validates them only when a matching declaration
                ' is available.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second wildcard: exactly one element from the diffgram namespace, because
                ' MinOccurs is 1 and MaxOccurs keeps its default of 1. This element holds the row
                ' data.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Two fixed attributes, the DataSet namespace and the table's class name, tell a
                ' reader which table type the element represents.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOPaymentModeCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas for this namespace, each one is compared byte for
                ' byte with dsSchema so the same schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' dsSchema is written once to s1 and reused as the reference for every
                        ' candidate.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate so bytes from an earlier schema
                            ' do not remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths are skipped without a byte comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together while their bytes are equal. The
                                ' loop stops at the end of s1 or just after a byte that differs.
                                ' For two 1200-byte schemas that differ at byte 40, it stops at
                                ' position 41.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. The type is returned
                                ' without adding dsSchema, and the Finally block still closes both
                                ' streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early Return as well as on normal exit, so both memory
                        ' streams are closed on every path through the Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or none compared equal. The
                ' DataSet schema is added, and the same type is returned as in the match case.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoAAAGLChartCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAGLChartCalsavoRow)
            
            ''' <summary>
            ''' Cached references to this table's fourteen columns. The read-only Column properties
            ''' below return them, so code does not have to look columns up by name.
            ''' </summary>
            Private columnqGLCode As Global.System.Data.DataColumn
            
            Private columnMapGL As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            Private columnValuationGL As Global.System.Data.DataColumn
            
            Private columnTBType As Global.System.Data.DataColumn
            
            Private columnqRptGrpID As Global.System.Data.DataColumn
            
            Private columnqRptGrp1ID As Global.System.Data.DataColumn
            
            Private columnqRptGrp2ID As Global.System.Data.DataColumn
            
            Private columnCashFlag As Global.System.Data.DataColumn
            
            Private columnBlockFlag As Global.System.Data.DataColumn
            
            Private columnExpFlag As Global.System.Data.DataColumn
            
            Private columnUPRelatedGL As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "BoAAAGLChartCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Otherwise the new table keeps following whatever
                ' DataSet it joins. For example, a table set to fr-FR inside an en-US DataSet
                ' passes fr-FR on.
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
                ' Serialization restores the columns through the base constructor. InitVars then
                ' rebinds the cached fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Column properties like this one return the cached DataColumn, for use with row
            ''' indexers, expressions or filters without a name lookup.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qGLCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqGLCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MapGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMapGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValuationGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValuationGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTBType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrpIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRptGrpID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrp1IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRptGrp1ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrp2IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRptGrp2ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCashFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BlockFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBlockFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UPRelatedGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUPRelatedGL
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
                    ' Counts every entry in Rows, including rows marked deleted whose changes have
                    ' not yet been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAGLChartCalsavoRow
                Get
                    ' The index is a position in Rows. An index outside 0 to Count - 1 throws. The
                    ' cast holds because the table's rows are of its typed row class.
                    Return CType(Me.Rows(index),BoAAAGLChartCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging for this table; its handlers receive a
            ''' BoAAAGLChartCalsavoRow instead of a plain DataRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGLChartCalsavoRowChanging As BoAAAGLChartCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowChanged, raised after an add, change or commit has taken
            ''' effect.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGLChartCalsavoRowChanged As BoAAAGLChartCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowDeleting, raised while the row's current values can still be
            ''' read.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGLChartCalsavoRowDeleting As BoAAAGLChartCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
