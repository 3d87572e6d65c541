' Declares part of a typed DataSet: the end of one row-history table, a complete two-column table
' keyed by fund code, and the start of a three-column balance table, each bound to its own typed
' row class. Each table builds its columns once at construction and caches them in private fields,
' which the typed properties and row builders then read. Copies made by cloning or deserialization
' rebuild those cached fields by column name instead. Row change and delete notifications go
' through the base DataTable first and are then re-raised as typed events. A shared schema method
' lets XML serialization describe each table and register the owning DataSet's schema.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace RS_GarleNo
    
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FoCshPositionTrnHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoCshPositionTrnHstRow)
            
            ''' <summary>
            ''' Rows.Remove drops the row from the collection outright, the same as Delete followed
            ''' by AcceptChanges, so no Deleted row remains for a later update pass to find.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoCshPositionTrnHstRow(ByVal row As FoCshPositionTrnHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' XML serialization calls this through the XmlSchemaProvider attribute to describe the
            ''' table. It returns a complex type made of an optional inline schema and a required
            ''' diffgram, and makes sure the DataSet's schema sits in the caller's set exactly once.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProCshFo = New DsProCshFo()
                ' Matches any number of elements from the XML Schema namespace, zero or more, so
                ' an inline schema may come before the data; Decimal.MaxValue stands for an
                ' unbounded upper limit.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Exactly one diffgram element is required, since the table's rows travel in
                ' diffgram form.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed attributes tie the payload to the DataSet namespace and to this table
                ' class, so the reader can find the matching typed table.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoCshPositionTrnHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The full DataSet schema is needed because the table's element is declared there,
                ' not in the returned type.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already holds schemas for this target namespace, each one is checked
                ' for a byte match before adding, so repeated calls do not register the same
                ' schema twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once to s1; every candidate is then
                        ' written into the reused s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from an earlier, longer
                            ' candidate out of the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules a candidate out without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first differing byte
                                ' or at the end of s1; the loop body is empty because the reads in
                                ' the condition do the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the candidate is taken as the
                                ' same schema, so the type is returned without adding a duplicate.
                                ' The Finally block still closes both streams on this early
                                ' return.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit path, including the early return, so neither memory
                        ' stream is left open.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema for the namespace exists yet or no candidate matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class _FoCshBankDetail_BloombergAIM_CNCRDataTable
            Inherits Global.System.Data.TypedTableBase(Of _FoCshBankDetail_BloombergAIM_CNCRRow)
            
            ''' <summary>
            ''' Cached column references, set by InitClass on construction and by InitVars after
            ''' cloning or deserialization; the typed properties return them directly.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnCapitalInOut As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds a new empty table. InitClass runs between BeginInit and EndInit, so the
            ''' columns and their constraints are added as one initialization batch.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_FoCshBankDetail_BloombergAIM_CNCR"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies the settings of an existing table, but takes CaseSensitive, Locale and
            ''' Namespace only where they differ from the owning DataSet. Unchanged settings are
            ''' left to be inherited. The source table must belong to a DataSet, because its
            ''' DataSet's settings are read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, not by object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since no DataSet-level
                ' value is compared for them.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used by runtime serialization. The base constructor restores the columns from the
            ''' stream, and InitVars then points the cached fields at them, since InitClass does not
            ''' run on this path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapitalInOutColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCapitalInOut
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from property browsers; it returns the live row count, so it changes as rows
            ''' are added or removed.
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
            ''' Casts the base row at that position to the typed row. An index outside 0 to Count
            ''' minus 1 fails in the Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _FoCshBankDetail_BloombergAIM_CNCRRow
                Get
                    Return CType(Me.Rows(index),_FoCshBankDetail_BloombergAIM_CNCRRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events. They are raised from the OnRow overrides
            ''' below, after the base handlers, and only when something is subscribed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _FoCshBankDetail_BloombergAIM_CNCRRowChanging As _FoCshBankDetail_BloombergAIM_CNCRRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _FoCshBankDetail_BloombergAIM_CNCRRowChanged As _FoCshBankDetail_BloombergAIM_CNCRRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _FoCshBankDetail_BloombergAIM_CNCRRowDeleting As _FoCshBankDetail_BloombergAIM_CNCRRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _FoCshBankDetail_BloombergAIM_CNCRRowDeleted As _FoCshBankDetail_BloombergAIM_CNCRRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller already built, normally one from New_…Row. A row that already
            ''' belongs to a table is refused by the Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_FoCshBankDetail_BloombergAIM_CNCRRow(ByVal row As _FoCshBankDetail_BloombergAIM_CNCRRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call and returns it. Values are given in
            ''' column order, so ("F1", 250.75) puts "F1" in qFundCode and 250.75 in CapitalInOut.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_FoCshBankDetail_BloombergAIM_CNCRRow(ByVal qFundCode As String, ByVal CapitalInOut As Decimal) As _FoCshBankDetail_BloombergAIM_CNCRRow
                Dim row_FoCshBankDetail_BloombergAIM_CNCRRow As _FoCshBankDetail_BloombergAIM_CNCRRow = CType(Me.NewRow,_FoCshBankDetail_BloombergAIM_CNCRRow)
                ' The array order must match the order in which InitClass added the columns:
                ' qFundCode at index 0, CapitalInOut at index 1.
                Dim columnValuesArray() As Object = New Object() {qFundCode, CapitalInOut}
                ' A qFundCode longer than 15 characters, or a missing value in either column,
                ' breaks the limits set in InitClass, so the row is refused before it joins the
                ' table.
                row_FoCshBankDetail_BloombergAIM_CNCRRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_FoCshBankDetail_BloombergAIM_CNCRRow)
                Return row_FoCshBankDetail_BloombergAIM_CNCRRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure into a fresh instance made by CreateInstance,
            ''' but that copy's cached column fields would still be empty. InitVars binds them by
            ''' name so the clone's typed properties work.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As _FoCshBankDetail_BloombergAIM_CNCRDataTable = CType(MyBase.Clone,_FoCshBankDetail_BloombergAIM_CNCRDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this whenever it needs a new table of the same type, for
            ''' example while cloning, so copies stay typed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New _FoCshBankDetail_BloombergAIM_CNCRDataTable()
            End Function
            
            ''' <summary>
            ''' Finds columns by their exact names, so renaming a column in InitClass without
            ''' changing it here would leave the field set to Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnCapitalInOut = MyBase.Columns("CapitalInOut")
            End Sub
            
            ''' <summary>
            ''' Defines the schema. The column order here sets the order of values in ItemArray.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnCapitalInOut = New Global.System.Data.DataColumn("CapitalInOut", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCapitalInOut)
                ' Both columns reject DBNull, so every row needs a fund code and an amount.
                Me.columnqFundCode.AllowDBNull = false
                ' Fund codes are limited to 15 characters; a 16-character value is rejected when
                ' it is assigned.
                Me.columnqFundCode.MaxLength = 15
                Me.columnCapitalInOut.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row that the caller fills and then passes to the Add
            ''' overload taking a row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_FoCshBankDetail_BloombergAIM_CNCRRow() As _FoCshBankDetail_BloombergAIM_CNCRRow
                Return CType(Me.NewRow,_FoCshBankDetail_BloombergAIM_CNCRRow)
            End Function
            
            ''' <summary>
            ''' NewRow builds rows through this override, which is why the CType casts in the Add
            ''' and New methods succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New _FoCshBankDetail_BloombergAIM_CNCRRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_FoCshBankDetail_BloombergAIM_CNCRRow)
            End Function
            
            ''' <summary>
            ''' Base handling runs first, then the typed event is raised with the same row, now
            ''' cast, and the same action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me._FoCshBankDetail_BloombergAIM_CNCRRowChangedEvent) Is Nothing) Then
                    RaiseEvent _FoCshBankDetail_BloombergAIM_CNCRRowChanged(Me, New _FoCshBankDetail_BloombergAIM_CNCRRowChangeEvent(CType(e.Row,_FoCshBankDetail_BloombergAIM_CNCRRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the change is applied; an exception thrown by a handler here aborts
            ''' the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me._FoCshBankDetail_BloombergAIM_CNCRRowChangingEvent) Is Nothing) Then
                    RaiseEvent _FoCshBankDetail_BloombergAIM_CNCRRowChanging(Me, New _FoCshBankDetail_BloombergAIM_CNCRRowChangeEvent(CType(e.Row,_FoCshBankDetail_BloombergAIM_CNCRRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after the row has been marked deleted, so handlers may only be able to read
            ''' its original values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me._FoCshBankDetail_BloombergAIM_CNCRRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _FoCshBankDetail_BloombergAIM_CNCRRowDeleted(Me, New _FoCshBankDetail_BloombergAIM_CNCRRowChangeEvent(CType(e.Row,_FoCshBankDetail_BloombergAIM_CNCRRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, so a handler can still read current values or throw to stop
            ''' the delete.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me._FoCshBankDetail_BloombergAIM_CNCRRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _FoCshBankDetail_BloombergAIM_CNCRRowDeleting(Me, New _FoCshBankDetail_BloombergAIM_CNCRRowChangeEvent(CType(e.Row,_FoCshBankDetail_BloombergAIM_CNCRRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Takes the row out of the collection instead of marking it deleted, so the removal
            ''' leaves nothing behind to record as a deletion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_FoCshBankDetail_BloombergAIM_CNCRRow(ByVal row As _FoCshBankDetail_BloombergAIM_CNCRRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema contract as the other table's method, except that tableTypeName is fixed
            ''' to this table's class, so deserialization resolves to this type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProCshFo = New DsProCshFo()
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
                attribute2.FixedValue = "_FoCshBankDetail_BloombergAIM_CNCRDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte-wise duplicate check below keeps the DataSet schema from being added
                ' twice when several tables share one set.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first differing byte; only a full read of s1 counts
                                ' as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Adds the DataSet schema when no equal one was found for its namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetGLBankBalanceDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetGLBankBalanceRow)
            
            ''' <summary>
            ''' Cached references to the three columns of this result table, set during
            ''' initialization and read by its typed members.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            Private columnGLBankBalance As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds the table under the name sp_GetGLBankBalance. The name must match what the
            ''' DataSet and any fill code use for lookups.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetGLBankBalance"
                ' Column setup runs inside a BeginInit and EndInit pair, as in the other table's
                ' constructor.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Typed change and delete events for this table's rows, with the same meaning as the
            ''' events on the fund-code table above.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetGLBankBalanceRowChanging As sp_GetGLBankBalanceRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetGLBankBalanceRowChanged As sp_GetGLBankBalanceRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetGLBankBalanceRowDeleting As sp_GetGLBankBalanceRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetGLBankBalanceRowDeleted As sp_GetGLBankBalanceRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
