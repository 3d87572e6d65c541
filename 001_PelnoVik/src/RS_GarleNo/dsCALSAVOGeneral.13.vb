' Defines two strongly typed tables nested inside the dsCALSAVOGeneral DataSet. The first table
' has thirteen typed columns, with qManagerCode as a required, unique primary key. It offers typed
' add, find and remove methods, and it re-raises the base DataTable row events as typed events.
' The second table starts with qTable, qColumn and Active column accessors and provides
' constructors, a row count and an index lookup. InitClass builds the columns on a new table, and
' InitVars later rebinds the column fields by name after cloning or deserialization, so column
' names must match in both places. The shared GetTypedTableSchema builds the table's XML schema
' type and adds the DataSet schema to the caller's schema set, unless a byte-identical copy is
' already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOMngCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOMngCalsavoRow)
            
            ''' <summary>
            ''' Typed row events for this table. The On* overrides below raise each one after the
            ''' matching base handler has run, and they pass the row already cast to
            ''' aaDORDAVIOMngCalsavoRow along with the DataRowAction. The Changing and Deleting
            ''' events fire before the change takes effect; the Changed and Deleted events fire
            ''' after it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOMngCalsavoRowChanging As aaDORDAVIOMngCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOMngCalsavoRowChanged As aaDORDAVIOMngCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOMngCalsavoRowDeleting As aaDORDAVIOMngCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOMngCalsavoRowDeleted As aaDORDAVIOMngCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOMngCalsavoRow(ByVal row As aaDORDAVIOMngCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOMngCalsavoRow(ByVal qManagerCode As String, ByVal ManagerName As String, ByVal ICNoPassportNo As String, ByVal CMSRLNo As String, ByVal InternalExternal As Integer, ByVal Active As Boolean, ByVal Path As String, ByVal StartRow As Integer, ByVal LastUploadDate As Date, ByVal qCountryID As String, ByVal ManagerType As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOMngCalsavoRow
                Dim rowaaDORDAVIOMngCalsavoRow As aaDORDAVIOMngCalsavoRow = CType(Me.NewRow,aaDORDAVIOMngCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qManagerCode, ManagerName, ICNoPassportNo, CMSRLNo, InternalExternal, Active, Path, StartRow, LastUploadDate, qCountryID, ManagerType, KeyInDate, KeyInBy}
                ' All values are filled in while the row is still detached, so the unique and
                ' non-null checks run once, against the complete row, when Rows.Add attaches it.
                rowaaDORDAVIOMngCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIOMngCalsavoRow)
                Return rowaaDORDAVIOMngCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqManagerCode(ByVal qManagerCode As String) As aaDORDAVIOMngCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qManagerCode}),aaDORDAVIOMngCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema. The
                ' copy's column fields must then be pointed at its own columns; otherwise the
                ' typed accessors would still refer to the original table's columns.
                Dim cln As aaDORDAVIOMngCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOMngCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Base Clone and Copy call this to create a new table, so the copy keeps the typed
                ' subclass instead of becoming a plain DataTable.
                Return New aaDORDAVIOMngCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqManagerCode = MyBase.Columns("qManagerCode")
                Me.columnManagerName = MyBase.Columns("ManagerName")
                Me.columnICNoPassportNo = MyBase.Columns("ICNoPassportNo")
                Me.columnCMSRLNo = MyBase.Columns("CMSRLNo")
                Me.columnInternalExternal = MyBase.Columns("InternalExternal")
                Me.columnActive = MyBase.Columns("Active")
                Me.columnPath = MyBase.Columns("Path")
                Me.columnStartRow = MyBase.Columns("StartRow")
                Me.columnLastUploadDate = MyBase.Columns("LastUploadDate")
                Me.columnqCountryID = MyBase.Columns("qCountryID")
                Me.columnManagerType = MyBase.Columns("ManagerType")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqManagerCode = New Global.System.Data.DataColumn("qManagerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqManagerCode)
                Me.columnManagerName = New Global.System.Data.DataColumn("ManagerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnManagerName)
                Me.columnICNoPassportNo = New Global.System.Data.DataColumn("ICNoPassportNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnICNoPassportNo)
                Me.columnCMSRLNo = New Global.System.Data.DataColumn("CMSRLNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCMSRLNo)
                Me.columnInternalExternal = New Global.System.Data.DataColumn("InternalExternal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInternalExternal)
                Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActive)
                Me.columnPath = New Global.System.Data.DataColumn("Path", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPath)
                Me.columnStartRow = New Global.System.Data.DataColumn("StartRow", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStartRow)
                Me.columnLastUploadDate = New Global.System.Data.DataColumn("LastUploadDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastUploadDate)
                Me.columnqCountryID = New Global.System.Data.DataColumn("qCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountryID)
                Me.columnManagerType = New Global.System.Data.DataColumn("ManagerType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnManagerType)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True marks Constraint1 as the primary key, and FindByqManagerCode
                ' depends on that. Unique is also set directly on the column, so qManagerCode
                ' duplicates are rejected in both ways.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqManagerCode}, true))
                ' Every column in this table refuses DBNull, so a row must have all thirteen
                ' values before it can be added. The MaxLength limits cap the string lengths, for
                ' example 15 for qManagerCode and 2 for qCountryID. The value 2147483647
                ' (Integer.MaxValue) on Path and ManagerType means those columns have in effect no
                ' length limit.
                Me.columnqManagerCode.AllowDBNull = false
                Me.columnqManagerCode.Unique = true
                Me.columnqManagerCode.MaxLength = 15
                Me.columnManagerName.AllowDBNull = false
                Me.columnManagerName.MaxLength = 50
                Me.columnICNoPassportNo.AllowDBNull = false
                Me.columnICNoPassportNo.MaxLength = 15
                Me.columnCMSRLNo.AllowDBNull = false
                Me.columnCMSRLNo.MaxLength = 25
                Me.columnInternalExternal.AllowDBNull = false
                Me.columnActive.AllowDBNull = false
                Me.columnPath.AllowDBNull = false
                Me.columnPath.MaxLength = 2147483647
                Me.columnStartRow.AllowDBNull = false
                Me.columnLastUploadDate.AllowDBNull = false
                Me.columnqCountryID.AllowDBNull = false
                Me.columnqCountryID.MaxLength = 2
                Me.columnManagerType.AllowDBNull = false
                Me.columnManagerType.MaxLength = 2147483647
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOMngCalsavoRow() As aaDORDAVIOMngCalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOMngCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row this table creates is an aaDORDAVIOMngCalsavoRow. This is what makes the casts
                ' of e.Row in the event overrides below valid.
                Return New aaDORDAVIOMngCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class to use, so that it matches the type
                ' returned by NewRowFromBuilder.
                Return GetType(aaDORDAVIOMngCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call raises the untyped RowChanged event first, so untyped subscribers
                ' see each change before the typed subscribers do.
                MyBase.OnRowChanged(e)
                RaiseEvent aaDORDAVIOMngCalsavoRowChanged(Me, New aaDORDAVIOMngCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOMngCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The typed Changing event runs after the untyped RowChanging handlers and before
                ' the proposed change is applied to the row.
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIOMngCalsavoRowChanging(Me, New aaDORDAVIOMngCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOMngCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this event fires, the row is in the Deleted state, so handlers
                ' cannot read its current values. Handlers that need those values should use the
                ' Deleting event or the original row version.
                MyBase.OnRowDeleted(e)
                RaiseEvent aaDORDAVIOMngCalsavoRowDeleted(Me, New aaDORDAVIOMngCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOMngCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent aaDORDAVIOMngCalsavoRowDeleting(Me, New aaDORDAVIOMngCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOMngCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOMngCalsavoRow(ByVal row As aaDORDAVIOMngCalsavoRow)
                ' Rows.Remove detaches the row at once, without leaving it marked Deleted. A
                ' delete made this way therefore does not appear as a pending change.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A temporary DataSet is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOMngCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs already holds schemas for the same target namespace, each one is compared
                ' byte by byte against the DataSet schema, so that an identical copy is not added
                ' a second time.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' The s2 stream is emptied before each candidate schema is written, so
                            ' bytes from an earlier, longer schema cannot remain and distort the
                            ' comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for schemas that cannot
                            ' match. The loop then stops at the first differing byte. For example,
                            ' with two 500-byte streams that differ at the 10th byte, s1.Position
                            ' ends at 10, which is not 500, so the search moves on to the next
                            ' candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The existing
                                ' schema is then reused and dsSchema is not added.
                                If (s1.Position = s1.Length) Then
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
                ' This is reached when there is no schema for the namespace, or when none of the
                ' existing schemas is byte-identical.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOGeneralStaticCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOGeneralStaticCalsavoRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before initialization, and the column setup runs between
                ' BeginInit and EndInit so that it is handled as one initialization step.
                Me.TableName = "aaDORDAVIOGeneralStaticCalsavo"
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
                ' The base constructor restores the table from serialization data. InitVars then
                ' points the typed column fields at the restored columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTableColumn() As Global.System.Data.DataColumn
                Get
                    ' These accessors return the fields set during initialization or by InitVars,
                    ' so they return Nothing before either of those has run.
                    Return Me.columnqTable
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qColumnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqColumn
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnActive
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Count is the same as Rows.Count. Browsable(false) hides it from design-time
                    ' property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOGeneralStaticCalsavoRow
                Get
                    ' The index is zero-based, and an index outside 0 to Count-1 throws from the
                    ' Rows collection.
                    Return CType(Me.Rows(index),aaDORDAVIOGeneralStaticCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed Changing and Changed events for this table's rows, declared with this table's
            ''' own handler type in the same way as the first table's events.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGeneralStaticCalsavoRowChanging As aaDORDAVIOGeneralStaticCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGeneralStaticCalsavoRowChanged As aaDORDAVIOGeneralStaticCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
