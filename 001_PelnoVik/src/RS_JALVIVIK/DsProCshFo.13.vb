' Defines typed DataTable classes nested inside the DsProCshFo DataSet: the tail of the
' position-history table, a complete two-column table keyed by a fund code and a capital amount,
' and the start of the GL bank-balance table. Each table follows the same pattern: a constructor
' names the table and builds its columns inside BeginInit/EndInit, InitVars re-binds the column
' fields by name after cloning or deserialization, and the overridden row hooks re-raise changes
' as typed events. The shared GetTypedTableSchema method serves XML serialization by returning a
' wrapper type and adding the DataSet schema to the caller's schema set unless an identical copy
' is already registered there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_JALVIVIK
    
    Partial Public Class DsProCshFo
        Inherits DataSet
        
        Partial Public Class FoCshPositionTrnHstDataTable
            Inherits TypedTableBase(Of FoCshPositionTrnHstRow)
            
            ''' <summary>
            ''' Takes the row out of the Rows collection entirely instead of marking it deleted, so
            ''' no pending delete is left for a later update to pick up.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoCshPositionTrnHstRow(ByVal row As FoCshPositionTrnHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Called through XmlSchemaProviderAttribute when this table is serialized on its own;
            ''' the returned type is an open wrapper, and the real column layout comes from the
            ''' DataSet schema that this method places into xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProCshFo = New DsProCshFo()
                ' The first wildcard admits any number of elements from the XML Schema namespace,
                ' zero included, so an inline schema may or may not precede the data.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the DiffGram namespace,
                ' which is where the row data and its change state travel.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes carry fixed values, so a reader can tell which DataSet namespace
                ' and which table class produced the XML.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoCshPositionTrnHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Registers the DataSet schema only once per schema set: when xs already has
                ' schemas for the same target namespace, each one is written out and compared byte
                ' for byte with this schema, and a match returns early without calling Add.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Each candidate is serialized into s2, which is emptied first so that
                        ' bytes from the previous candidate cannot pad its length.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only equal lengths are compared; a 500-byte candidate against a
                            ' 480-byte dsSchema is skipped without reading either stream.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams together; with two 500-byte
                                ' streams that first differ at index 120, the loop stops with
                                ' s1.Position at 121, so the test below fails and the next
                                ' candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed in Finally, so the early Return inside the loop
                        ' and any exception thrown by Write still release them.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is new to xs or when no registered schema matched
                ' byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.SerializableAttribute(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class _FoCshBankDetail_BloombergAIM_CNCRDataTable
            Inherits TypedTableBase(Of _FoCshBankDetail_BloombergAIM_CNCRRow)
            
            ''' <summary>
            ''' Column fields are set by InitClass for a new table and by InitVars for a cloned or
            ''' deserialized one; the typed properties below only return these fields.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnCapitalInOut As DataColumn
            
            ''' <summary>
            ''' Sets the table name before InitClass adds columns, and BeginInit/EndInit bracket the
            ''' column setup so it is completed as one initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_FoCshBankDetail_BloombergAIM_CNCR"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table without its columns or rows; CaseSensitive,
            ''' Locale and Namespace are set only when they differ from the owning DataSet's, so
            ''' values matching the DataSet stay inherited. The source table is expected to belong
            ''' to a DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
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
            
            ''' <summary>
            ''' The base constructor restores columns and rows from the serialized data, so InitVars
            ''' must run afterwards to bind the column fields; without it both column properties
            ''' would return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapitalInOutColumn() As DataColumn
                Get
                    Return Me.columnCapitalInOut
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designer property grids; it returns the number of rows in Rows,
            ''' deleted-but-unaccepted rows included.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The cast holds because NewRowFromBuilder makes every row of this type; an index
            ''' outside 0 to Count minus 1 throws from the Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _FoCshBankDetail_BloombergAIM_CNCRRow
                Get
                    Return CType(Me.Rows(index),_FoCshBankDetail_BloombergAIM_CNCRRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the base RowChanging, RowChanged, RowDeleting and
            ''' RowDeleted events and hand the handler the row already cast to the typed row class.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _FoCshBankDetail_BloombergAIM_CNCRRowChanging As _FoCshBankDetail_BloombergAIM_CNCRRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _FoCshBankDetail_BloombergAIM_CNCRRowChanged As _FoCshBankDetail_BloombergAIM_CNCRRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _FoCshBankDetail_BloombergAIM_CNCRRowDeleting As _FoCshBankDetail_BloombergAIM_CNCRRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _FoCshBankDetail_BloombergAIM_CNCRRowDeleted As _FoCshBankDetail_BloombergAIM_CNCRRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that must have been created by this table, for example through
            ''' New_FoCshBankDetail_BloombergAIM_CNCRRow, and not yet added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_FoCshBankDetail_BloombergAIM_CNCRRow(ByVal row As _FoCshBankDetail_BloombergAIM_CNCRRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are placed by position in column order, so the array must list qFundCode
            ''' before CapitalInOut; calling it with "F01" and 250.5 yields a row whose qFundCode is
            ''' "F01" and CapitalInOut is 250.5. A code longer than 15 characters or a Nothing code
            ''' is rejected by the column constraints set in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_FoCshBankDetail_BloombergAIM_CNCRRow(ByVal qFundCode As String, ByVal CapitalInOut As Decimal) As _FoCshBankDetail_BloombergAIM_CNCRRow
                Dim row_FoCshBankDetail_BloombergAIM_CNCRRow As _FoCshBankDetail_BloombergAIM_CNCRRow = CType(Me.NewRow,_FoCshBankDetail_BloombergAIM_CNCRRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, CapitalInOut}
                row_FoCshBankDetail_BloombergAIM_CNCRRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_FoCshBankDetail_BloombergAIM_CNCRRow)
                Return row_FoCshBankDetail_BloombergAIM_CNCRRow
            End Function
            
            ''' <summary>
            ''' The base Clone builds the copy through CreateInstance and copies the schema;
            ''' InitVars then re-binds the copy's column fields by name so they refer to the clone's
            ''' own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As _FoCshBankDetail_BloombergAIM_CNCRDataTable = CType(MyBase.Clone,_FoCshBankDetail_BloombergAIM_CNCRDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Returning this class rather than a plain DataTable lets Clone and Copy produce typed
            ''' tables that the cast in Clone accepts.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New _FoCshBankDetail_BloombergAIM_CNCRDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name in the existing collection; a column missing from a
            ''' deserialized schema leaves its field, and therefore its property, as Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnCapitalInOut = MyBase.Columns("CapitalInOut")
            End Sub
            
            ''' <summary>
            ''' Columns are added in the order that ItemArray in the value-taking Add overload
            ''' depends on: qFundCode first, CapitalInOut second.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnCapitalInOut = New DataColumn("CapitalInOut", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCapitalInOut)
                ' Both columns refuse DBNull, so every row must carry a fund code of at most 15
                ' characters and a capital amount before it can be added.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnCapitalInOut.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Creates a detached row with this table's columns; it is not in Rows until one of the
            ''' Add overloads or Rows.Add is called.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_FoCshBankDetail_BloombergAIM_CNCRRow() As _FoCshBankDetail_BloombergAIM_CNCRRow
                Return CType(Me.NewRow,_FoCshBankDetail_BloombergAIM_CNCRRow)
            End Function
            
            ''' <summary>
            ''' The base class calls this whenever it needs a row, which is what makes every row in
            ''' Rows an instance of the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New _FoCshBankDetail_BloombergAIM_CNCRRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row class this table produces, matching the class made in
            ''' NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(_FoCshBankDetail_BloombergAIM_CNCRRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first so the untyped RowChanged event fires before the typed
            ''' one; the typed event is raised only when a handler is attached, which the backing
            ''' field for the event shows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me._FoCshBankDetail_BloombergAIM_CNCRRowChangedEvent) Is Nothing) Then
                    RaiseEvent _FoCshBankDetail_BloombergAIM_CNCRRowChanged(Me, New _FoCshBankDetail_BloombergAIM_CNCRRowChangeEvent(CType(e.Row,_FoCshBankDetail_BloombergAIM_CNCRRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the change is committed, after the untyped RowChanging event; an
            ''' exception thrown by a handler propagates out of the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me._FoCshBankDetail_BloombergAIM_CNCRRowChangingEvent) Is Nothing) Then
                    RaiseEvent _FoCshBankDetail_BloombergAIM_CNCRRowChanging(Me, New _FoCshBankDetail_BloombergAIM_CNCRRowChangeEvent(CType(e.Row,_FoCshBankDetail_BloombergAIM_CNCRRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after the row is marked deleted; the handler receives the typed row together
            ''' with the action reported by the base event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me._FoCshBankDetail_BloombergAIM_CNCRRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _FoCshBankDetail_BloombergAIM_CNCRRowDeleted(Me, New _FoCshBankDetail_BloombergAIM_CNCRRowChangeEvent(CType(e.Row,_FoCshBankDetail_BloombergAIM_CNCRRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the deletion takes effect, after the untyped RowDeleting event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me._FoCshBankDetail_BloombergAIM_CNCRRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _FoCshBankDetail_BloombergAIM_CNCRRowDeleting(Me, New _FoCshBankDetail_BloombergAIM_CNCRRowChangeEvent(CType(e.Row,_FoCshBankDetail_BloombergAIM_CNCRRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from Rows outright, with no deleted state kept for a later update.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_FoCshBankDetail_BloombergAIM_CNCRRow(ByVal row As _FoCshBankDetail_BloombergAIM_CNCRRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same registration logic as the position-history table, except that the fixed
            ''' tableTypeName names this table class; the DataSet schema is shared, so whichever
            ''' table registers first makes the later calls find a byte-identical match.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProCshFo = New DsProCshFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_FoCshBankDetail_BloombergAIM_CNCRDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' With the target namespace already present, a matching schema returns the type
                ' early and avoids adding a duplicate that the schema set would otherwise hold
                ' twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules a candidate out at once; only equal lengths
                            ' are rewound and read byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closed in Finally so that both the early Return and an exception from
                        ' Write still release the buffers.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No identical schema was found in xs, or the namespace was absent, so the DataSet
                ' schema is added here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.SerializableAttribute(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetGLBankBalanceDataTable
            Inherits TypedTableBase(Of sp_GetGLBankBalanceRow)
            
            ''' <summary>
            ''' Names the table before InitClass runs so that the name is fixed before columns are
            ''' set up; BeginInit and EndInit wrap that setup.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetGLBankBalance"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Typed counterparts of the base row events for this table, carrying the row cast to
            ''' the typed row class.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetGLBankBalanceRowChanging As sp_GetGLBankBalanceRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetGLBankBalanceRowChanged As sp_GetGLBankBalanceRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetGLBankBalanceRowDeleting As sp_GetGLBankBalanceRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetGLBankBalanceRowDeleted As sp_GetGLBankBalanceRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
