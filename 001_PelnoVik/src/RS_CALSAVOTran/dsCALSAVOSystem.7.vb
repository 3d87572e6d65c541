' Defines parts of the dsCALSAVOSystem typed DataSet: a schema-provider function for the
' pBoAAAPHMSettLegSelectByCPCode table, and the BoAAAPHMSettleLegCalsavo table with five required
' columns keyed on qCPCode plus qTrnCode. The public constructor builds the columns and key
' through InitClass. After a clone or deserialization, InitVars rebinds the cached column fields
' by name, so every typed accessor, Find and Add path uses the right DataColumn objects. Typed
' add, find and remove helpers wrap the base Rows collection. The row-event overrides forward each
' base DataTable event to a matching typed event. Each GetTypedTableSchema builds a small wrapper
' XML type and adds the dataset schema to the caller's schema set, unless a byte-identical copy is
' already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pBoAAAPHMSettLegSelectByCPCodeDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoAAAPHMSettLegSelectByCPCodeRow)
            
            ''' <summary>
            ''' Returns a complex type that describes the table as any XML Schema content followed
            ''' by a diffgram element, tagged with the dataset namespace and the table type name. As
            ''' a side effect it makes sure xs holds the dataset schema. The same object is returned
            ''' whether or not the schema was added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset is created only to read its Namespace and its serializable schema;
                ' it is not returned or kept.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means zero or more XML Schema
                ' elements may come before the data.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' With Lax processing, a validator checks these elements only when it can find
                ' their declarations and skips them otherwise.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs is 1 and MaxOccurs keeps its default of 1, so exactly one diffgram
                ' element must follow the schema content.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed value pins the namespace attribute to the dataset namespace, so a reader
                ' of the schema can tell which dataset the type belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This fixed value names the table class that the complex type stands for.
                attribute2.FixedValue = "pBoAAAPHMSettLegSelectByCPCodeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This is the full dataset schema; its target namespace decides whether xs already
                ' has a candidate to compare against.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A byte comparison is needed only when xs already has schemas for this namespace;
                ' otherwise the schema is added directly further down.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1; each candidate is written
                        ' into s2 in turn and compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write stops bytes from a longer earlier
                            ' candidate from staying behind and skewing the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' The length check is a cheap filter, because streams of different
                            ' lengths cannot hold the same schema text.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances both streams together and stops at the end of
                                ' s1 or at the first pair of bytes that differ. For example,
                                ' comparing ABC with AXC matches A, then reads B against X and
                                ' stops with s1 at position 2.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned without adding a second copy of the schema. In the ABC
                                ' against AXC case the position is 2, not 3, so the next candidate
                                ' is tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit: an early match
                        ' return, running out of candidates, or an exception from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No candidate matched, or the namespace was absent, so the dataset schema is
                ' added to the caller's set before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoAAAPHMSettleLegCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAPHMSettleLegCalsavoRow)
            
            ''' <summary>
            ''' These five fields cache the table's columns. InitClass sets them when a new table is
            ''' built, and InitVars sets them by name after a clone or deserialization. The column
            ''' properties read them, and so do Add, Find and the row class through those
            ''' properties.
            ''' </summary>
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnSettleLeg As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The table name is set before the BeginInit and EndInit bracket. InitClass then
            ''' creates the columns and the primary-key constraint inside that bracket.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "BoAAAPHMSettleLegCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, but not its columns or rows.
            ''' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ''' source's dataset, so otherwise this table follows its own dataset's defaults. The
            ''' source table must belong to a DataSet, because its DataSet properties are read
            ''' directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their culture names from ToString, not as objects.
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
            ''' Called during deserialization. The base constructor restores the columns from info,
            ''' and InitVars then binds the cached fields to them by name; without that step the
            ''' column properties would return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns its cached field, which is Nothing until InitClass or
            ''' InitVars has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleLegColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleLeg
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
            ''' Returns the same value as Rows.Count. Browsable(false) keeps this property out of
            ''' designer property lists.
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
            ''' Indexes Rows by position and casts the result. An index outside 0 to Count minus 1
            ''' raises the base collection's exception, and the cast succeeds because this table
            ''' only creates rows of this type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAPHMSettleLegCalsavoRow
                Get
                    Return CType(Me.Rows(index),BoAAAPHMSettleLegCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four typed events are raised only from the OnRow overrides below, after the
            ''' base handlers have run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMSettleLegCalsavoRowChanging As BoAAAPHMSettleLegCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMSettleLegCalsavoRowChanged As BoAAAPHMSettleLegCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMSettleLegCalsavoRowDeleting As BoAAAPHMSettleLegCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMSettleLegCalsavoRowDeleted As BoAAAPHMSettleLegCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoAAAPHMSettleLegCalsavoRow(ByVal row As BoAAAPHMSettleLegCalsavoRow)
                ' The row must come from this table, for example through
                ' NewBoAAAPHMSettleLegCalsavoRow. Key and null rules apply on this call.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds the values in column order: qCPCode, qTrnCode, SettleLeg, KeyInDate, KeyInBy.
            ''' qTrnCode is taken from the second column of the parent row. For example, a parent
            ''' whose second value is T1, with qCPCode A and SettleLeg 2, gives the row A, T1, 2,
            ''' date, user.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoAAAPHMSettleLegCalsavoRow(ByVal qCPCode As String, ByVal parentpBoAAAPHMSettLegSelectByCPCodeRowByFK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo As pBoAAAPHMSettLegSelectByCPCodeRow, ByVal SettleLeg As Short, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoAAAPHMSettleLegCalsavoRow
                Dim rowBoAAAPHMSettleLegCalsavoRow As BoAAAPHMSettleLegCalsavoRow = CType(Me.NewRow,BoAAAPHMSettleLegCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qCPCode, Nothing, SettleLeg, KeyInDate, KeyInBy}
                ' Without a parent row, the qTrnCode slot stays Nothing, so ItemArray gives it the
                ' column default. Because qTrnCode does not allow DBNull, Rows.Add then rejects
                ' the row.
                If (Not (parentpBoAAAPHMSettLegSelectByCPCodeRowByFK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo) Is Nothing) Then
                    columnValuesArray(1) = parentpBoAAAPHMSettLegSelectByCPCodeRowByFK_BoAAAPHMSettleLegCalsavo_aaDORDAVIOTransactionCalsavo(1)
                End If
                rowBoAAAPHMSettleLegCalsavoRow.ItemArray = columnValuesArray
                ' Rows.Add checks the key, null and length rules. A duplicate qCPCode and qTrnCode
                ' pair makes this call throw, and the row is not added.
                Me.Rows.Add(rowBoAAAPHMSettleLegCalsavoRow)
                Return rowBoAAAPHMSettleLegCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCPCodeqTrnCode(ByVal qCPCode As String, ByVal qTrnCode As String) As BoAAAPHMSettleLegCalsavoRow
                ' Rows.Find uses the primary key set in InitClass, so the values must be given in
                ' key order: qCPCode first, then qTrnCode. It returns Nothing when no row has that
                ' pair.
                Return CType(Me.Rows.Find(New Object() {qCPCode, qTrnCode}),BoAAAPHMSettleLegCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the structure into a new instance made by CreateInstance.
                ' InitVars then points the cached fields at the clone's own columns rather than at
                ' this table's.
                Dim cln As BoAAAPHMSettleLegCalsavoDataTable = CType(MyBase.Clone,BoAAAPHMSettleLegCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this for Clone and similar operations, so the copies stay
                ' this typed class instead of a plain DataTable.
                Return New BoAAAPHMSettleLegCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name; if a restored schema lacks one of these names,
                ' that field becomes Nothing.
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnSettleLeg = MyBase.Columns("SettleLeg")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Column types are String for the two codes and KeyInBy, Short for SettleLeg, and
                ' Date for KeyInDate. Each column maps to an XML element.
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnSettleLeg = New Global.System.Data.DataColumn("SettleLeg", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleLeg)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The true argument makes this unique constraint the primary key on qCPCode plus
                ' qTrnCode. Rows A/01 and A/02 can coexist, but a second A/01 is rejected. Whether
                ' the comparison is case sensitive follows the table's CaseSensitive setting.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCPCode, Me.columnqTrnCode}, true))
                ' All five columns disallow DBNull, so each value must be set before the row is
                ' added.
                Me.columnqCPCode.AllowDBNull = false
                ' The MaxLength limits are checked when a value is assigned: up to 20 characters
                ' for qCPCode, 2 for qTrnCode and 50 for KeyInBy. A longer string throws instead
                ' of being cut short.
                Me.columnqCPCode.MaxLength = 20
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnSettleLeg.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAPHMSettleLegCalsavoRow() As BoAAAPHMSettleLegCalsavoRow
                ' The new row has the table's schema but is detached. It must be filled in and
                ' passed to AddBoAAAPHMSettleLegCalsavoRow before Find or Count can see it.
                Return CType(Me.NewRow,BoAAAPHMSettleLegCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row this table creates is a BoAAAPHMSettleLegCalsavoRow, which is what the
                ' typed accessors and event casts rely on.
                Return New BoAAAPHMSettleLegCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type to use when it needs the row type, such as
                ' when it creates arrays of rows.
                Return GetType(BoAAAPHMSettleLegCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so handlers on the plain RowChanged event see the
                ' change before typed subscribers. The Nothing check skips building event
                ' arguments when nobody has subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.BoAAAPHMSettleLegCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMSettleLegCalsavoRowChanged(Me, New BoAAAPHMSettleLegCalsavoRowChangeEvent(CType(e.Row,BoAAAPHMSettleLegCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before a change is committed, so a typed subscriber that throws here
                ' stops the change, just as a base RowChanging handler would.
                MyBase.OnRowChanging(e)
                If (Not (Me.BoAAAPHMSettleLegCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMSettleLegCalsavoRowChanging(Me, New BoAAAPHMSettleLegCalsavoRowChangeEvent(CType(e.Row,BoAAAPHMSettleLegCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' After a delete, the row's values are in the Deleted state, so a subscriber
                ' should read them through the original row version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoAAAPHMSettleLegCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMSettleLegCalsavoRowDeleted(Me, New BoAAAPHMSettleLegCalsavoRowChangeEvent(CType(e.Row,BoAAAPHMSettleLegCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the delete takes effect, in the same order as the other overrides:
                ' base handlers first, then typed subscribers.
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoAAAPHMSettleLegCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMSettleLegCalsavoRowDeleting(Me, New BoAAAPHMSettleLegCalsavoRowChangeEvent(CType(e.Row,BoAAAPHMSettleLegCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAPHMSettleLegCalsavoRow(ByVal row As BoAAAPHMSettleLegCalsavoRow)
                ' Rows.Remove deletes the row and accepts the change at once. The row leaves the
                ' table completely and is not kept as a pending deletion.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Works the same way as the pBoAAAPHMSettLegSelectByCPCode version above. Only the
            ''' tableTypeName value differs, and it is the method named by this class's
            ''' XmlSchemaProvider attribute.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset supplies the namespace and schema, just as in the other
                ' schema function.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' As above, Decimal.MaxValue makes the XML Schema content unbounded, while
                ' MinOccurs 0 lets it be absent.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one diffgram element is required after the optional schema content.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This names this table class, so readers can tell its wrapper type apart from the
                ' pBo table's type in the same namespace.
                attribute2.FixedValue = "BoAAAPHMSettleLegCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only an existing entry for the dataset namespace triggers the byte comparison;
                ' otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reset for each candidate so every comparison starts from an
                            ' empty stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first differing byte or at the end of s1. Both
                                ' streams advance together because both sides of the condition
                                ' read a byte.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, and the set is left
                                ' unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every exit path, including exceptions raised
                        ' while writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' With no matching schema found, the dataset schema is added, and the caller gets
                ' the same wrapper type either way.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
