' Strongly typed ADO.NET tables nested in the DsProGenFo DataSet, each exposing its columns
' through cached DataColumn fields and its rows as typed row objects. A table built with the
' parameterless constructor creates its columns in InitClass. A table restored by deserialization
' or produced by Clone instead rebinds those fields to existing columns by name through InitVars.
' Row change and delete notifications from DataTable are re-raised as typed events. Each
' GetTypedTableSchema builds a wrapper XML schema type for its table and adds the DataSet's schema
' to the caller's XmlSchemaSet only when an identical one is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_UtilityService
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class TmpFENNODEX_AIMS_TradeImportDataTable
        Inherits TypedTableBase(Of TmpFENNODEX_AIMS_TradeImportRow)
        
        ''' <summary>
        ''' Returns a complex type whose content is open: any XSD elements, then at least one
        ''' diffgram element. Its fixed attributes carry the DataSet namespace and this table's type
        ''' name. The byte comparison below keeps repeated calls from registering the same DataSet
        ''' schema twice.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As DsProGenFo = New DsProGenFo()
            ' Zero to unbounded elements from the XSD namespace, validated laxly, so an inline
            ' schema may or may not be present.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' MinOccurs 1 makes the diffgram element mandatory, while MaxOccurs stays at its
            ' default of one.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A throwaway DsProGenFo instance is created only to read its namespace and, below,
            ' its serializable schema.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TmpFENNODEX_AIMS_TradeImportDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' A matching target namespace alone does not prove the schema is the same, so each
            ' candidate under that namespace is serialized and compared byte by byte with
            ' dsSchema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Truncating s2 before each write keeps a longer earlier candidate's bytes
                        ' from trailing into the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of unequal length cannot match, so the byte loop runs only when
                        ' the serialized sizes agree.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop has an empty body and advances both streams one byte per
                            ' test. For two 1200-byte streams that differ at index 500, it stops
                            ' with s1.Position at 501, not at 1200.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Only a full pass with no mismatch leaves s1 at its end. In that case
                            ' the identical schema is already registered, so the type is returned
                            ' without calling xs.Add.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on the early Return as well, so both memory streams
                    ' are closed on every path out of the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This line is reached when the namespace is absent or no candidate matched byte for
            ' byte. A differing schema with the same target namespace is added alongside the
            ' existing ones.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SELDALIX_MstClient_GetSIDataTable
        Inherits TypedTableBase(Of SELDALIX_MstClient_GetSIRow)
        
        ''' <summary>
        ''' Cached reference to the Principal column, set by InitClass or InitVars and returned by
        ''' PrincipalColumn.
        ''' </summary>
        Private columnPrincipal As DataColumn
        
        Private columnSIFlag As DataColumn
        
        ''' <summary>
        ''' InitClass runs between BeginInit and EndInit, so the columns are added as one
        ''' initialization step.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SELDALIX_MstClient_GetSI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table settings only where they differ from the source table's DataSet, leaving
        ''' the rest to be inherited when this table joins a DataSet. table.DataSet is dereferenced,
        ''' so a table with no DataSet fails here. No columns are created, and the column fields
        ''' stay Nothing.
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
        ''' The base constructor restores the columns from serialized data. InitVars then points the
        ''' cached fields at them, because InitClass is not run on this path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrincipalColumn() As DataColumn
            Get
                Return Me.columnPrincipal
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SIFlagColumn() As DataColumn
            Get
                Return Me.columnSIFlag
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked deleted but not yet accepted.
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
        ''' The cast succeeds because NewRowFromBuilder makes every row of this table a
        ''' SELDALIX_MstClient_GetSIRow. An out-of-range index fails in Rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_MstClient_GetSIRow
            Get
                Return CType(Me.Rows(index),SELDALIX_MstClient_GetSIRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror DataTable's RowChanging, RowChanged, RowDeleting and
        ''' RowDeleted, and are raised from the overrides below.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_MstClient_GetSIRowChanging As SELDALIX_MstClient_GetSIRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_MstClient_GetSIRowChanged As SELDALIX_MstClient_GetSIRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_MstClient_GetSIRowDeleting As SELDALIX_MstClient_GetSIRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_MstClient_GetSIRowDeleted As SELDALIX_MstClient_GetSIRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSELDALIX_MstClient_GetSIRow(ByVal row As SELDALIX_MstClient_GetSIRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are placed by position in column order, Principal then SIFlag. For example,
        ''' ("A1", 1) sets Principal to "A1" and SIFlag to 1 before the row is added. A Principal
        ''' longer than 50 characters is rejected by the column's MaxLength.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSELDALIX_MstClient_GetSIRow(ByVal Principal As String, ByVal SIFlag As Byte) As SELDALIX_MstClient_GetSIRow
            Dim rowSELDALIX_MstClient_GetSIRow As SELDALIX_MstClient_GetSIRow = CType(Me.NewRow,SELDALIX_MstClient_GetSIRow)
            Dim columnValuesArray() As Object = New Object() {Principal, SIFlag}
            rowSELDALIX_MstClient_GetSIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSELDALIX_MstClient_GetSIRow)
            Return rowSELDALIX_MstClient_GetSIRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance from CreateInstance. InitVars then
        ''' rebinds the cached fields, so the accessors return the clone's columns rather than
        ''' Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As SELDALIX_MstClient_GetSIDataTable = CType(MyBase.Clone,SELDALIX_MstClient_GetSIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New SELDALIX_MstClient_GetSIDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name. A column absent from the collection leaves its field as
        ''' Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPrincipal = MyBase.Columns("Principal")
            Me.columnSIFlag = MyBase.Columns("SIFlag")
        End Sub
        
        ''' <summary>
        ''' Defines the schema: Principal as a String element column and SIFlag as a Byte element
        ''' column, in that order, which the ItemArray order in AddSELDALIX_MstClient_GetSIRow
        ''' relies on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPrincipal = New DataColumn("Principal", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipal)
            Me.columnSIFlag = New DataColumn("SIFlag", GetType(Byte), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIFlag)
            ' Values assigned to Principal that exceed 50 characters are rejected by the
            ' DataColumn.
            Me.columnPrincipal.MaxLength = 50
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSELDALIX_MstClient_GetSIRow() As SELDALIX_MstClient_GetSIRow
            Return CType(Me.NewRow,SELDALIX_MstClient_GetSIRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This makes NewRow return the typed row, which the casts in
            ' NewSELDALIX_MstClient_GetSIRow and AddSELDALIX_MstClient_GetSIRow depend on.
            Return New SELDALIX_MstClient_GetSIRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row type it holds, matching the type NewRowFromBuilder
        ''' creates.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(SELDALIX_MstClient_GetSIRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged subscribers are notified before typed
        ''' ones. The typed event is raised only when a handler is attached, which avoids building
        ''' the event argument otherwise.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SELDALIX_MstClient_GetSIRowChangedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_MstClient_GetSIRowChanged(Me, New SELDALIX_MstClient_GetSIRowChangeEvent(CType(e.Row,SELDALIX_MstClient_GetSIRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Follows the same order as OnRowChanged, before the change is applied, so a handler that
        ''' throws here can stop the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SELDALIX_MstClient_GetSIRowChangingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_MstClient_GetSIRowChanging(Me, New SELDALIX_MstClient_GetSIRowChangeEvent(CType(e.Row,SELDALIX_MstClient_GetSIRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after deletion. The row passed along is the typed row now in deleted state.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SELDALIX_MstClient_GetSIRowDeletedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_MstClient_GetSIRowDeleted(Me, New SELDALIX_MstClient_GetSIRowChangeEvent(CType(e.Row,SELDALIX_MstClient_GetSIRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, with the same base-first ordering as the other overrides.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SELDALIX_MstClient_GetSIRowDeletingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_MstClient_GetSIRowDeleting(Me, New SELDALIX_MstClient_GetSIRowChangeEvent(CType(e.Row,SELDALIX_MstClient_GetSIRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely, unlike Delete, which would
        ''' only mark it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSELDALIX_MstClient_GetSIRow(ByVal row As SELDALIX_MstClient_GetSIRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema construction and duplicate check as the other table's GetTypedTableSchema,
        ''' differing only in the tableTypeName value. This is the method named by the
        ''' XmlSchemaProviderAttribute on this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As DsProGenFo = New DsProGenFo()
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
            ' Ties the namespace attribute to the DataSet's namespace rather than the table's own.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SELDALIX_MstClient_GetSIDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' dsSchema is serialized once into s1 and reused for comparison against every
                    ' candidate under its namespace.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' s2 is truncated so each candidate's serialization starts from an empty
                        ' stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position at end after the loop means every byte matched, so nothing
                            ' is added to xs.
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
            ' Reached when no identical schema was found for the namespace, so the DataSet schema
            ' is registered here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SELDALIX_GetForceSellTransactionDataTable
        Inherits TypedTableBase(Of SELDALIX_GetForceSellTransactionRow)
        
        ''' <summary>
        ''' One cached DataColumn field per column of this table, read through the matching Column
        ''' properties.
        ''' </summary>
        Private columnOP_PK_ID As DataColumn
        
        Private columnUW_order_no As DataColumn
        
        Private columnclient_code As DataColumn
        
        Private columnunit As DataColumn
        
        Private columnnav As DataColumn
        
        Private columnbranch As DataColumn
        
        Private columnnet_amount As DataColumn
        
        Private columngross_amount As DataColumn
        
        Private columnm_net_amount As DataColumn
        
        Private columnm_gross_amount As DataColumn
        
        Private columnsale_charge_amount As DataColumn
        
        Private columnsale_charge_rate As DataColumn
        
        Private columncurrency As DataColumn
        
        Private columncurrency_rate As DataColumn
        
        Private columnfund_id As DataColumn
        
        Private columntype As DataColumn
        
        Private columnstatus As DataColumn
        
        Private columnip_address As DataColumn
        
        ''' <summary>
        ''' The columns are built by InitClass inside a BeginInit/EndInit pair, like the other
        ''' table's parameterless constructor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SELDALIX_GetForceSellTransaction"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only the settings that differ from the source table's DataSet. The source table
        ''' must belong to a DataSet, since its DataSet properties are read.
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
        ''' Deserialization restores the columns in the base constructor, and InitVars then
        ''' refreshes the cached fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached field, which is Nothing until InitClass or InitVars has set it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OP_PK_IDColumn() As DataColumn
            Get
                Return Me.columnOP_PK_ID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UW_order_noColumn() As DataColumn
            Get
                Return Me.columnUW_order_no
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property client_codeColumn() As DataColumn
            Get
                Return Me.columnclient_code
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property unitColumn() As DataColumn
            Get
                Return Me.columnunit
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
