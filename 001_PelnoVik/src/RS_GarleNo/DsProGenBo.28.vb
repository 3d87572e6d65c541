' Typed DataTable classes nested in the DsProGenBo DataSet: the rest of one table's row-event
' forwarding and schema hook, plus the complete sp_EodPriceCheck table with four columns. Each
' table builds its columns once, keeps a field per column for typed access, and rebinds those
' fields by column name whenever the base class rebuilds the columns through cloning or
' deserialization. Row notifications from the DataTable base run first and are then forwarded to
' typed events carrying the typed row. For XML serialization, GetTypedTableSchema describes each
' table as a DiffGram-carrying type and registers the whole DataSet schema in the caller's schema
' set, unless its byte comparison finds that schema already registered.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetBidHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetBidHoldingSelectRow)
            
            
            
            
            
            ''' <summary>
            ''' The base runs first, so handlers on the untyped RowChanged event see the change
            ''' before the typed event. The ...RowChangedEvent field is the backing delegate Visual
            ''' Basic creates for the event, so the Nothing check skips building the typed event
            ''' object when no handler is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pvLorvoVexPositionMstHstGetBidHoldingSelectRowChangedEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstGetBidHoldingSelectRowChanged(Me, New pvLorvoVexPositionMstHstGetBidHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetBidHoldingSelectRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Follows the same order for the notification raised before a change is committed. An
            ''' exception thrown by a handler here propagates to the code that made the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pvLorvoVexPositionMstHstGetBidHoldingSelectRowChangingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstGetBidHoldingSelectRowChanging(Me, New pvLorvoVexPositionMstHstGetBidHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetBidHoldingSelectRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after the row is marked deleted. Its Current values can no longer be read at
            ''' that point, so handlers must read the Original version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pvLorvoVexPositionMstHstGetBidHoldingSelectRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstGetBidHoldingSelectRowDeleted(Me, New pvLorvoVexPositionMstHstGetBidHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetBidHoldingSelectRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the deletion, while the row's values are still readable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pvLorvoVexPositionMstHstGetBidHoldingSelectRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstGetBidHoldingSelectRowDeleting(Me, New pvLorvoVexPositionMstHstGetBidHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetBidHoldingSelectRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely instead of marking it
            ''' deleted, so no pending delete is left for a later update of the source.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepvLorvoVexPositionMstHstGetBidHoldingSelectRow(ByVal row As pvLorvoVexPositionMstHstGetBidHoldingSelectRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider for XmlSerializer. It returns a complex type that points at the
            ''' DataSet schema and adds that schema to xs at most once per matching pass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                ' The first wildcard allows zero or more inline XSD elements. Decimal.MaxValue is
                ' how XmlSchemaAny expresses an unbounded MaxOccurs.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The second wildcard requires at least one element from the DiffGram namespace,
                ' which carries the row data.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' These fixed attributes let a reader tie the element back to this DataSet's
                ' namespace and to the table class name.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pvLorvoVexPositionMstHstGetBidHoldingSelectDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This is the schema of the whole DataSet, not just this table, so every table's
                ' provider offers the same schema.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' A namespace that is not yet in the set goes straight to the Add below. Otherwise
                ' each registered schema in that namespace is compared byte-wise against this one.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 clears the previous candidate's bytes, so a shorter
                            ' schema is not compared against leftover data.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for schemas that cannot
                            ' match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both ReadByte calls advance before the comparison, so the loop
                                ' stops either at the end of s1 or one byte past the first
                                ' differing pair. For 500-byte streams that differ at index 37,
                                ' s1.Position ends at 38, which is not 500, so the next schema is
                                ' tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as the schema already being
                                ' registered, so the type is returned without adding a second
                                ' copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both buffers whether the method returns early,
                        ' finishes the loop or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no registered schema passed the
                ' comparison.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_EodPriceCheckDataTable
            Inherits TypedTableBase(Of sp_EodPriceCheckRow)
            
            ''' <summary>
            ''' These four column fields are set by InitClass for a new table and by InitVars after
            ''' cloning or deserialization. The typed column properties return them.
            ''' </summary>
            Private columnqStockCode As DataColumn
            
            Private columnEQTSource As DataColumn
            
            Private columnPassFlag As DataColumn
            
            Private columnMessage As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_EodPriceCheck"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the table overrides its
                ' DataSet's value. Otherwise they are left unset, so the value comes from
                ' whichever DataSet owns this table. Locales are compared by their culture name
                ' string.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EQTSourceColumn() As DataColumn
                Get
                    Return Me.columnEQTSource
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PassFlagColumn() As DataColumn
                Get
                    Return Me.columnPassFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MessageColumn() As DataColumn
                Get
                    Return Me.columnMessage
                End Get
            End Property
            
            ''' <summary>
            ''' Equals Rows.Count, so rows marked deleted but not yet accepted are counted.
            ''' Browsable(false) hides it from property grids.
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
            ''' A zero-based index into Rows that includes deleted rows. An out-of-range index
            ''' throws from the Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodPriceCheckRow
                Get
                    Return CType(Me.Rows(index),sp_EodPriceCheckRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only by the OnRow overrides below, after the base
            ''' notification.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckRowChanging As sp_EodPriceCheckRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckRowChanged As sp_EodPriceCheckRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckRowDeleting As sp_EodPriceCheckRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodPriceCheckRowDeleted As sp_EodPriceCheckRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodPriceCheckRow(ByVal row As sp_EodPriceCheckRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodPriceCheckRow(ByVal qStockCode As String, ByVal EQTSource As Short, ByVal PassFlag As Integer, ByVal Message As String) As sp_EodPriceCheckRow
                Dim rowsp_EodPriceCheckRow As sp_EodPriceCheckRow = CType(Me.NewRow,sp_EodPriceCheckRow)
                Dim columnValuesArray() As Object = New Object() {qStockCode, EQTSource, PassFlag, Message}
                ' The values are set while the row is still detached, which is why the read-only
                ' PassFlag and Message can be filled here. A qStockCode longer than 50 characters
                ' or a Message longer than 130 characters fails at this assignment.
                rowsp_EodPriceCheckRow.ItemArray = columnValuesArray
                ' The row is added immediately, enters the Added state and raises the changing and
                ' changed events. A null qStockCode is rejected at this point.
                Me.Rows.Add(rowsp_EodPriceCheckRow)
                Return rowsp_EodPriceCheckRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base clone may hold different DataColumn objects from the ones the fresh
                ' instance created. InitVars rebinds the fields by name so the column properties
                ' point at the clone's own columns.
                Dim cln As sp_EodPriceCheckDataTable = CType(MyBase.Clone,sp_EodPriceCheckDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_EodPriceCheckDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by name, so the names must match InitClass exactly. A
                ' missing column leaves its field Nothing.
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnEQTSource = MyBase.Columns("EQTSource")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnMessage = MyBase.Columns("Message")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Adding the columns in this order fixes their positions for ItemArray in
                ' Addsp_EodPriceCheckRow.
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnEQTSource = New DataColumn("EQTSource", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEQTSource)
                Me.columnPassFlag = New DataColumn("PassFlag", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnMessage = New DataColumn("Message", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMessage)
                ' qStockCode is required and limited to 50 characters. PassFlag and Message cannot
                ' be changed once their row is in the table. Message is limited to 130 characters,
                ' and EQTSource has no constraints.
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnPassFlag.ReadOnly = true
                Me.columnMessage.ReadOnly = true
                Me.columnMessage.MaxLength = 130
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodPriceCheckRow() As sp_EodPriceCheckRow
                Return CType(Me.NewRow,sp_EodPriceCheckRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_EodPriceCheckRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_EodPriceCheckRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_EodPriceCheckRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckRowChanged(Me, New sp_EodPriceCheckRowChangeEvent(CType(e.Row,sp_EodPriceCheckRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EodPriceCheckRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckRowChanging(Me, New sp_EodPriceCheckRowChangeEvent(CType(e.Row,sp_EodPriceCheckRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EodPriceCheckRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckRowDeleted(Me, New sp_EodPriceCheckRowChangeEvent(CType(e.Row,sp_EodPriceCheckRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EodPriceCheckRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckRowDeleting(Me, New sp_EodPriceCheckRowChangeEvent(CType(e.Row,sp_EodPriceCheckRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodPriceCheckRow(ByVal row As sp_EodPriceCheckRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_EodPriceCheckDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Compares this DataSet's schema against each registered schema in its namespace
                ' before adding it.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop exits at the end of s1 or one byte past the first
                                ' mismatch, and only reaching the end counts as already
                                ' registered.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closes both buffers on every exit path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Adds the DataSet schema because no registered copy passed the comparison.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
