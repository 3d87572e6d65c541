' Defines two typed tables nested in a typed DataSet. Each table keeps its DataColumn objects in
' private fields, and the typed properties and row helpers read those fields. The fields are
' filled by InitClass when a table is built new, and by InitVars when the base class builds the
' columns itself during cloning or deserialization, so InitVars must run only after those columns
' exist. The first table has one string column and forwards the base row events to its own typed
' events. Its shared schema function also adds the DataSet's schema to a schema set unless a
' byte-identical copy is already there. The second table has nine columns and a three-value key
' lookup.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_EodZeroPriceCheckPDTDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_EodZeroPriceCheckPDTRow)
            
            
            ''' <summary>
            ''' The row must come from this table's NewRow or Newsp_EodZeroPriceCheckPDTRow and must
            ''' not be attached yet; Rows.Add throws ArgumentException for a row that already
            ''' belongs to this or another table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodZeroPriceCheckPDTRow(ByVal row As sp_EodZeroPriceCheckPDTRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodZeroPriceCheckPDTRow(ByVal TestMessage As String) As sp_EodZeroPriceCheckPDTRow
                Dim rowsp_EodZeroPriceCheckPDTRow As sp_EodZeroPriceCheckPDTRow = CType(Me.NewRow,sp_EodZeroPriceCheckPDTRow)
                Dim columnValuesArray() As Object = New Object() {TestMessage}
                rowsp_EodZeroPriceCheckPDTRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_EodZeroPriceCheckPDTRow)
                Return rowsp_EodZeroPriceCheckPDTRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates the copy through CreateInstance and gives it its own
                ' column objects, so the cast to the typed table holds. InitVars then points the
                ' cached field at the copy's column instead of leaving it unset or aimed at a
                ' column of another table.
                Dim cln As sp_EodZeroPriceCheckPDTDataTable = CType(MyBase.Clone,sp_EodZeroPriceCheckPDTDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Called by the base class whenever it needs a fresh table, as in Clone, so that
                ' copies are this typed class and not a plain DataTable.
                Return New sp_EodZeroPriceCheckPDTDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks the column up by name, and the name must match the one InitClass uses. If
                ' no column has that name, the indexer returns Nothing, and the typed accessors
                ' then fail when they use the field.
                Me.columnTestMessage = MyBase.Columns("TestMessage")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes the column serialize as a child XML element of each
                ' row. Nothing means the column has no computed expression.
                Me.columnTestMessage = New Global.System.Data.DataColumn("TestMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestMessage)
                ' Marks the column read-only, so the DataTable rejects later changes to a
                ' TestMessage value.
                Me.columnTestMessage.ReadOnly = true
                ' Limits string values to 4000 characters. Assigning a 4001-character string
                ' raises an ArgumentException instead of truncating it.
                Me.columnTestMessage.MaxLength = 4000
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodZeroPriceCheckPDTRow() As sp_EodZeroPriceCheckPDTRow
                Return CType(Me.NewRow,sp_EodZeroPriceCheckPDTRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_EodZeroPriceCheckPDTRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_EodZeroPriceCheckPDTRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_EodZeroPriceCheckPDTRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EodZeroPriceCheckPDTRowChanged(Me, New sp_EodZeroPriceCheckPDTRowChangeEvent(CType(e.Row,sp_EodZeroPriceCheckPDTRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EodZeroPriceCheckPDTRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodZeroPriceCheckPDTRowChanging(Me, New sp_EodZeroPriceCheckPDTRowChangeEvent(CType(e.Row,sp_EodZeroPriceCheckPDTRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EodZeroPriceCheckPDTRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodZeroPriceCheckPDTRowDeleted(Me, New sp_EodZeroPriceCheckPDTRowChangeEvent(CType(e.Row,sp_EodZeroPriceCheckPDTRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EodZeroPriceCheckPDTRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodZeroPriceCheckPDTRowDeleting(Me, New sp_EodZeroPriceCheckPDTRowChangeEvent(CType(e.Row,sp_EodZeroPriceCheckPDTRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodZeroPriceCheckPDTRow(ByVal row As sp_EodZeroPriceCheckPDTRow)
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A whole DataSet is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the first wildcard optional
                ' and unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram wildcard has MinOccurs 1 and keeps the default MaxOccurs, so
                ' exactly one diffgram element is expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_EodZeroPriceCheckPDTDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Schemas are compared only when the set already holds something under the same
                ' target namespace. Otherwise control goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized into s1 once. Each existing schema for
                        ' that namespace is serialized into s2, which SetLength(0) empties before
                        ' every reuse.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' When the lengths differ, the schemas cannot be identical, so the
                            ' byte comparison is skipped for that candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per step until a byte differs or
                                ' s1 is used up. For two 3-byte streams that match, the position
                                ' reaches 3, which equals the length, and the function returns
                                ' without adding a duplicate schema. If the second byte differs,
                                ' the position stops at 2 and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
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
                ' Reached when the set holds no schema for the namespace, or when none is
                ' byte-identical. The DataSet schema is then added so that the returned type's
                ' references resolve.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexMasterExtHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexMasterExtHstRow)
            
            ''' <summary>
            ''' Each of these fields caches one column of this table. InitClass fills them on
            ''' construction and InitVars refills them after a clone or deserialization, and every
            ''' Column property and typed accessor reads them.
            ''' </summary>
            Private columnqMasterFlag As Global.System.Data.DataColumn
            
            Private columnHistoryDate As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnqLoanAccCode As Global.System.Data.DataColumn
            
            Private columnIntEarned As Global.System.Data.DataColumn
            
            Private columnIntPaid As Global.System.Data.DataColumn
            
            Private columnIntCapitalise As Global.System.Data.DataColumn
            
            Private columnPenaltyIntPaid As Global.System.Data.DataColumn
            
            Private columnExpensePaid As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before BeginInit, and InitClass runs between BeginInit and
                ' EndInit, so the columns and their settings are built during a single
                ' initialization pass.
                Me.TableName = "LorvoVexMasterExtHst"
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
                ' Locales are compared by their ToString culture names, not by reference.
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
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' Each Column property returns the cached field. The field is Nothing until
                    ' InitClass or InitVars has run.
                    Return Me.columnqMasterFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qLoanAccCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqLoanAccCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IntEarnedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIntEarned
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IntPaidColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIntPaid
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IntCapitaliseColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIntCapitalise
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PenaltyIntPaidColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPenaltyIntPaid
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpensePaidColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpensePaid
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
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexMasterExtHstRow
                Get
                    Return CType(Me.Rows(index),LorvoVexMasterExtHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These are typed counterparts of the DataTable row events, and their handler type
            ''' receives the typed row.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtHstRowChanging As LorvoVexMasterExtHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtHstRowChanged As LorvoVexMasterExtHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtHstRowDeleting As LorvoVexMasterExtHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtHstRowDeleted As LorvoVexMasterExtHstRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexMasterExtHstRow(ByVal row As LorvoVexMasterExtHstRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexMasterExtHstRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String, ByVal qLoanAccCode As String, ByVal IntEarned As Decimal, ByVal IntPaid As Decimal, ByVal IntCapitalise As Decimal, ByVal PenaltyIntPaid As Decimal, ByVal ExpensePaid As Decimal) As LorvoVexMasterExtHstRow
                Dim rowLorvoVexMasterExtHstRow As LorvoVexMasterExtHstRow = CType(Me.NewRow,LorvoVexMasterExtHstRow)
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qLoanAccCode, IntEarned, IntPaid, IntCapitalise, PenaltyIntPaid, ExpensePaid}
                rowLorvoVexMasterExtHstRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowLorvoVexMasterExtHstRow)
                Return rowLorvoVexMasterExtHstRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As LorvoVexMasterExtHstRow
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),LorvoVexMasterExtHstRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' Follows the same pattern as the first table's Clone. The base copy gets new
                ' column objects, and InitVars rebinds all nine fields to them.
                Dim cln As LorvoVexMasterExtHstDataTable = CType(MyBase.Clone,LorvoVexMasterExtHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base class create copies of this typed class instead of a plain
                ' DataTable.
                Return New LorvoVexMasterExtHstDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name and must match the names InitClass uses. A name
                ' that is absent leaves its field Nothing, and the matching property and accessors
                ' fail only when they are used.
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqLoanAccCode = MyBase.Columns("qLoanAccCode")
                Me.columnIntEarned = MyBase.Columns("IntEarned")
                Me.columnIntPaid = MyBase.Columns("IntPaid")
                Me.columnIntCapitalise = MyBase.Columns("IntCapitalise")
                Me.columnPenaltyIntPaid = MyBase.Columns("PenaltyIntPaid")
                Me.columnExpensePaid = MyBase.Columns("ExpensePaid")
            End Sub
        End Class
        
    End Class
    
End Namespace
