' Supplies part of a typed DataSet: the end of one table class, which forwards row notifications
' and builds an XML schema type, and a full nine-column table keyed on two string columns. The
' parameterless constructor builds the columns through InitClass. Deserialization and Clone
' instead rebind the cached column fields through InitVars. NewRow goes through NewRowFromBuilder,
' so every row is the typed row class that the indexer, Find and the event overrides cast to. Each
' change and delete notification runs the base DataTable handling first and then raises a matching
' typed event, but only when a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProEqtBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class BoEqtCDSPositionHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoEqtCDSPositionHstRow)
            
            ''' <summary>
            ''' Lets the base DataTable raise its own RowChanging first, then repeats the
            ''' notification as the typed event with the same row and action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' The hidden event field is Nothing when no handler is attached, so this test
                ' skips building an event-args object that nobody would receive.
                If (Not (Me.BoEqtCDSPositionHstRowChangingEvent) Is Nothing) Then
                    ' The cast assumes every row in this table is a BoEqtCDSPositionHstRow; any
                    ' other row type would throw InvalidCastException here.
                    RaiseEvent BoEqtCDSPositionHstRowChanging(Me, New BoEqtCDSPositionHstRowChangeEvent(CType(e.Row,BoEqtCDSPositionHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row has been marked deleted, so handlers receive a row whose RowState
            ''' is already Deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoEqtCDSPositionHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoEqtCDSPositionHstRowDeleted(Me, New BoEqtCDSPositionHstRowChangeEvent(CType(e.Row,BoEqtCDSPositionHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the delete takes effect, so handlers can still read the row's current
            ''' values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoEqtCDSPositionHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoEqtCDSPositionHstRowDeleting(Me, New BoEqtCDSPositionHstRowChangeEvent(CType(e.Row,BoEqtCDSPositionHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove removes the row at once rather than only marking it Deleted, so no
            ''' pending delete is left for a later save to pick up.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoEqtCDSPositionHstRow(ByVal row As BoEqtCDSPositionHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns a schema type made of two wildcard particles and two fixed attributes, and
            ''' makes sure the whole data set's schema is present in xs. It adds that schema only
            ''' when xs holds no byte-identical copy of it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProEqtBo is created only to read its Namespace and its serializable
                ' schema; it holds no rows.
                Dim ds As DsProEqtBo = New DsProEqtBo()
                ' The first wildcard allows zero or more elements from the XML Schema namespace.
                ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded MaxOccurs.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' With Lax processing, a validator checks the matched elements when it finds a
                ' definition for them and skips them otherwise.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard admits elements from the diffgram namespace. MinOccurs is 1
                ' and MaxOccurs keeps its default of 1, so exactly one such element is expected.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes carry fixed values, so a reader can match the payload to this
                ' data set's namespace and to this table type.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoEqtCDSPositionHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for the same target namespace is a comparison
                ' needed; otherwise the schema is simply added at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The data set schema is serialized once into s1 and then compared against
                        ' each candidate schema.
                        dsSchema.Write(s1)
                        ' The enumeration covers only the schemas that xs holds for this target
                        ' namespace.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 clears the previous candidate's bytes before the next
                            ' schema is written into it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas with different byte lengths are skipped without reading,
                            ' because they cannot match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per pass, and the loop stops at
                                ' the first unequal pair or at the end of s1. For example, with
                                ' two 3-byte streams that differ at the first byte, s1.Position
                                ' stops at 1, which is not 3, so the candidate is rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every compared byte matched. The
                                ' existing schema is reused and nothing is added to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both buffers on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Runs when the namespace was absent or when no candidate matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoEqtDivVoucherTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoEqtDivVoucherTrnRow)
            
            ''' <summary>
            ''' Each column field caches the DataColumn built by InitClass or looked up by InitVars;
            ''' the column properties below simply return these fields.
            ''' </summary>
            Private columnqVoucherID As Global.System.Data.DataColumn
            
            Private columnqEvtDeclareID As Global.System.Data.DataColumn
            
            Private columnDividendNo As Global.System.Data.DataColumn
            
            Private columnWarrantNo As Global.System.Data.DataColumn
            
            Private columnTypeOfDiv As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ForYearEnded, PaymentDate and KeyInDate are Date columns, and KeyInDate is the only
            ''' one of the three that rejects DBNull.
            ''' </summary>
            Private columnForYearEnded As Global.System.Data.DataColumn
            
            Private columnPaymentDate As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The table name is set before InitClass runs. Column creation and the key constraint
            ''' are bracketed by BeginInit and EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "BoEqtDivVoucherTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without copying its columns.
            ''' CaseSensitive, Locale and Namespace are taken over only where the source differs
            ''' from its own DataSet, and the locales are compared by their string form. The source
            ''' table must belong to a DataSet, or the table.DataSet accesses throw
            ''' NullReferenceException.
            ''' </summary>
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
            
            ''' <summary>
            ''' The base constructor restores columns and rows from the serialized data, so InitVars
            ''' is needed to point the cached fields at them; without it, the column properties
            ''' would return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Like the other column properties, this returns Nothing if neither InitClass nor
            ''' InitVars has run on this instance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qVoucherIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqVoucherID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEvtDeclareIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEvtDeclareID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DividendNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDividendNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WarrantNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWarrantNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TypeOfDivColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTypeOfDiv
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForYearEndedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnForYearEnded
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaymentDate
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
            ''' Browsable(false) keeps Count out of designer property grids; the value is simply
            ''' Rows.Count.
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
            ''' An out-of-range index throws from the Rows collection before the cast to the typed
            ''' row is attempted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoEqtDivVoucherTrnRow
                Get
                    Return CType(Me.Rows(index),BoEqtDivVoucherTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the OnRow overrides at the end of the class,
            ''' each after the matching base handling.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtDivVoucherTrnRowChanging As BoEqtDivVoucherTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtDivVoucherTrnRowChanged As BoEqtDivVoucherTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtDivVoucherTrnRowDeleting As BoEqtDivVoucherTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtDivVoucherTrnRowDeleted As BoEqtDivVoucherTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Add throws if the row already belongs to another table, or if its two key
            ''' values duplicate those of an existing row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoEqtDivVoucherTrnRow(ByVal row As BoEqtDivVoucherTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The value array must follow the column order that InitClass creates: qVoucherID,
            ''' qEvtDeclareID, DividendNo, WarrantNo, TypeOfDiv, ForYearEnded, PaymentDate,
            ''' KeyInDate, KeyInBy. The three Date parameters are value types, so those columns
            ''' always receive a date from this overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoEqtDivVoucherTrnRow(ByVal qVoucherID As String, ByVal qEvtDeclareID As String, ByVal DividendNo As String, ByVal WarrantNo As String, ByVal TypeOfDiv As String, ByVal ForYearEnded As Date, ByVal PaymentDate As Date, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoEqtDivVoucherTrnRow
                Dim rowBoEqtDivVoucherTrnRow As BoEqtDivVoucherTrnRow = CType(Me.NewRow,BoEqtDivVoucherTrnRow)
                Dim columnValuesArray() As Object = New Object() {qVoucherID, qEvtDeclareID, DividendNo, WarrantNo, TypeOfDiv, ForYearEnded, PaymentDate, KeyInDate, KeyInBy}
                ' Assigning ItemArray sets the columns by position, so reordering the columns in
                ' InitClass would silently shift the values.
                rowBoEqtDivVoucherTrnRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowBoEqtDivVoucherTrnRow)
                Return rowBoEqtDivVoucherTrnRow
            End Function
            
            ''' <summary>
            ''' Looks a row up through the primary key set in InitClass, passing the values in key
            ''' order. For example, ("V1", "E1") returns the row whose qVoucherID is V1 and whose
            ''' qEvtDeclareID is E1, or Nothing when there is no such row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqVoucherIDqEvtDeclareID(ByVal qVoucherID As String, ByVal qEvtDeclareID As String) As BoEqtDivVoucherTrnRow
                Return CType(Me.Rows.Find(New Object() {qVoucherID, qEvtDeclareID}),BoEqtDivVoucherTrnRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into an instance from CreateInstance. InitVars then
            ''' rebinds that copy's column fields by name, so its column properties do not point at
            ''' this table's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As BoEqtDivVoucherTrnDataTable = CType(MyBase.Clone,BoEqtDivVoucherTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Ensures that copies made by the base class are this typed table rather than a plain
            ''' DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New BoEqtDivVoucherTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name. A column missing from the table leaves its field
            ''' Nothing instead of throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqVoucherID = MyBase.Columns("qVoucherID")
                Me.columnqEvtDeclareID = MyBase.Columns("qEvtDeclareID")
                Me.columnDividendNo = MyBase.Columns("DividendNo")
                Me.columnWarrantNo = MyBase.Columns("WarrantNo")
                Me.columnTypeOfDiv = MyBase.Columns("TypeOfDiv")
                Me.columnForYearEnded = MyBase.Columns("ForYearEnded")
                Me.columnPaymentDate = MyBase.Columns("PaymentDate")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Adds the nine columns in the positional order that the row-adding overload relies
            ''' on. It then sets the key, nullability and length rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqVoucherID = New Global.System.Data.DataColumn("qVoucherID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqVoucherID)
                Me.columnqEvtDeclareID = New Global.System.Data.DataColumn("qEvtDeclareID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEvtDeclareID)
                Me.columnDividendNo = New Global.System.Data.DataColumn("DividendNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDividendNo)
                Me.columnWarrantNo = New Global.System.Data.DataColumn("WarrantNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWarrantNo)
                Me.columnTypeOfDiv = New Global.System.Data.DataColumn("TypeOfDiv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTypeOfDiv)
                Me.columnForYearEnded = New Global.System.Data.DataColumn("ForYearEnded", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForYearEnded)
                Me.columnPaymentDate = New Global.System.Data.DataColumn("PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentDate)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing true makes this two-column unique constraint the table's PrimaryKey.
                ' Duplicate (qVoucherID, qEvtDeclareID) pairs are therefore rejected, and Find
                ' depends on this key.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqVoucherID, Me.columnqEvtDeclareID}, true))
                ' Both key columns, KeyInDate and KeyInBy reject DBNull. Setting a string longer
                ' than a column's MaxLength throws ArgumentException; for example, a 41-character
                ' qVoucherID is refused.
                Me.columnqVoucherID.AllowDBNull = false
                Me.columnqVoucherID.MaxLength = 40
                Me.columnqEvtDeclareID.AllowDBNull = false
                Me.columnqEvtDeclareID.MaxLength = 20
                ' DividendNo, WarrantNo and TypeOfDiv may be DBNull and only have their lengths
                ' capped; ForYearEnded and PaymentDate may also be DBNull.
                Me.columnDividendNo.MaxLength = 10
                Me.columnWarrantNo.MaxLength = 50
                Me.columnTypeOfDiv.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' The returned row is detached and only joins the table once it is passed to
            ''' AddBoEqtDivVoucherTrnRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoEqtDivVoucherTrnRow() As BoEqtDivVoucherTrnRow
                Return CType(Me.NewRow,BoEqtDivVoucherTrnRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this method, which is why every row of this table can be cast to
            ''' BoEqtDivVoucherTrnRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New BoEqtDivVoucherTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, so the type matches what
            ''' NewRowFromBuilder creates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(BoEqtDivVoucherTrnRow)
            End Function
            
            ''' <summary>
            ''' Fires after a change is committed to the row. e.Action tells handlers whether the
            ''' row was added, changed, committed or rolled back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.BoEqtDivVoucherTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoEqtDivVoucherTrnRowChanged(Me, New BoEqtDivVoucherTrnRowChangeEvent(CType(e.Row,BoEqtDivVoucherTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a change is applied, once the base handling has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.BoEqtDivVoucherTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoEqtDivVoucherTrnRowChanging(Me, New BoEqtDivVoucherTrnRowChangeEvent(CType(e.Row,BoEqtDivVoucherTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The forwarded row is already in the Deleted state when handlers receive it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoEqtDivVoucherTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoEqtDivVoucherTrnRowDeleted(Me, New BoEqtDivVoucherTrnRowChangeEvent(CType(e.Row,BoEqtDivVoucherTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Handlers run while the row still holds its current values, before it is marked
            ''' deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoEqtDivVoucherTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoEqtDivVoucherTrnRowDeleting(Me, New BoEqtDivVoucherTrnRowChangeEvent(CType(e.Row,BoEqtDivVoucherTrnRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
