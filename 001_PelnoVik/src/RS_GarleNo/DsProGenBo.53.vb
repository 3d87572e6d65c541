' Defines strongly typed DataTable classes nested in the DsProGenBo DataSet, each exposing its
' columns through cached DataColumn fields and its rows through a typed row class. The first table
' holds a single read-only string column, TestMessage, and supports adding, removing, cloning and
' creating typed rows, re-raising the base row events as typed events. It also supplies an XML
' schema for serialization, adding the DataSet schema to a schema set only when no matching copy
' is already there. The second table, LorvoVexMasterExtHst, declares nine column fields and builds
' itself with InitClass between BeginInit and EndInit, or rebinds its fields with InitVars after
' deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization


Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_EodZeroPriceCheckPDTDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_EodZeroPriceCheckPDTRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodZeroPriceCheckPDTRow(ByVal row As sp_EodZeroPriceCheckPDTRow)
                ' The row must come from this table's NewRow, so its type and columns match;
                ' DataRowCollection.Add rejects a row that already belongs to a table.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodZeroPriceCheckPDTRow(ByVal TestMessage As String) As sp_EodZeroPriceCheckPDTRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row class always
                ' succeeds here.
                Dim rowsp_EodZeroPriceCheckPDTRow As sp_EodZeroPriceCheckPDTRow = CType(Me.NewRow,sp_EodZeroPriceCheckPDTRow)
                Dim columnValuesArray() As Object = New Object() {TestMessage}
                ' Values must be set while the row is still detached: TestMessage is read-only,
                ' and a read-only column can only be written before the row joins the table. A
                ' string longer than the column's 4000-character MaxLength is rejected at this
                ' assignment.
                rowsp_EodZeroPriceCheckPDTRow.ItemArray = columnValuesArray
                ' Adding the row raises the changing and changed events, so typed handlers see the
                ' row only after its value is already set.
                Me.Rows.Add(rowsp_EodZeroPriceCheckPDTRow)
                Return rowsp_EodZeroPriceCheckPDTRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema but not the rows into a fresh instance made by
                ' CreateInstance.
                Dim cln As sp_EodZeroPriceCheckPDTDataTable = CType(MyBase.Clone,sp_EodZeroPriceCheckPDTDataTable)
                ' Rebinds columnTestMessage to the clone's own column; without this step the typed
                ' field could point at a column that belongs to a different table.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this when it needs a new empty table, as in Clone, so the
                ' copy keeps this typed class rather than a plain DataTable.
                Return New sp_EodZeroPriceCheckPDTDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks the column up by name in an existing collection instead of creating it. A
                ' table whose schema lacks "TestMessage" leaves the field as Nothing.
                Me.columnTestMessage = MyBase.Columns("TestMessage")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Creates the column with no namespace and maps it as an XML element, so
                ' serialization writes TestMessage as a child element of each row.
                Me.columnTestMessage = New Global.System.Data.DataColumn("TestMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestMessage)
                ' ReadOnly blocks edits to rows already in the table, while new detached rows can
                ' still be filled, as in the Add overload above.
                Me.columnTestMessage.ReadOnly = true
                Me.columnTestMessage.MaxLength = 4000
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodZeroPriceCheckPDTRow() As sp_EodZeroPriceCheckPDTRow
                ' Returns a detached row; the caller fills it and then passes it to the Add
                ' overload that takes a row.
                Return CType(Me.NewRow,sp_EodZeroPriceCheckPDTRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' DataTable calls this whenever it needs a row, so every row in this table is an
                ' instance of the typed row class.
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
                ' The base handler runs first, so plain RowChanged subscribers are notified before
                ' the typed event fires.
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when a handler is attached, which avoids creating
                ' an event-args object for no listener.
                If (Not (Me.sp_EodZeroPriceCheckPDTRowChangedEvent) Is Nothing) Then
                    ' The row cast is valid because NewRowFromBuilder produces only typed rows;
                    ' e.Action passes through unchanged.
                    RaiseEvent sp_EodZeroPriceCheckPDTRowChanged(Me, New sp_EodZeroPriceCheckPDTRowChangeEvent(CType(e.Row,sp_EodZeroPriceCheckPDTRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Raised before the change is committed, so a handler that throws here stops the
                ' change.
                If (Not (Me.sp_EodZeroPriceCheckPDTRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodZeroPriceCheckPDTRowChanging(Me, New sp_EodZeroPriceCheckPDTRowChangeEvent(CType(e.Row,sp_EodZeroPriceCheckPDTRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' After a delete the row's state is Deleted, so handlers can no longer read its
                ' current values.
                If (Not (Me.sp_EodZeroPriceCheckPDTRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodZeroPriceCheckPDTRowDeleted(Me, New sp_EodZeroPriceCheckPDTRowChangeEvent(CType(e.Row,sp_EodZeroPriceCheckPDTRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Raised before removal, while the row's values can still be read.
                If (Not (Me.sp_EodZeroPriceCheckPDTRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodZeroPriceCheckPDTRowDeleting(Me, New sp_EodZeroPriceCheckPDTRowChangeEvent(CType(e.Row,sp_EodZeroPriceCheckPDTRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodZeroPriceCheckPDTRow(ByVal row As sp_EodZeroPriceCheckPDTRow)
                ' Rows.Remove detaches the row instead of marking it deleted, so no Deleted row is
                ' left behind for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the schema type that describes this table to XML serialization, named by
                ' the XmlSchemaProvider pattern.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' Together with MaxOccurs set to Decimal.MaxValue, this lets zero or more XML
                ' Schema elements appear, which is how an inline schema is carried.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard accepts the diffgram element exactly once, because MinOccurs
                ' is 1 and MaxOccurs keeps its default of 1.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attributes record the DataSet namespace and table type name, so a reader
                ' can rebuild the right typed table.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_EodZeroPriceCheckPDTDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' A fresh DsProGenBo is made only to obtain its serializable schema for comparison
                ' and registration.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already has schemas under the same target namespace, each is
                ' compared byte by byte to avoid adding a second copy.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once; each candidate is written to s2 and
                        ' compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clearing s2 before each write keeps bytes from an earlier, longer
                            ' candidate from leaking into the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first, so byte reading runs only for candidates
                            ' of the same serialized size.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the first unequal
                                ' byte pair or at the end of s1. For example, with two 1200-byte
                                ' streams that first differ at the 38th byte, s1.Position stops at
                                ' 38, not 1200, so that candidate does not match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match: the type is returned
                                ' without adding the schema again.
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
                ' Reached when the namespace is absent or no candidate matched, so the DataSet
                ' schema is registered before the type is returned.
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
            ''' These nine fields cache this table's columns for the typed properties below; they
            ''' stay Nothing until InitClass or InitVars sets them.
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
                ' The table name is set before InitClass, so the table is already named when its
                ' columns are built.
                Me.TableName = "LorvoVexMasterExtHst"
                ' BeginInit and EndInit bracket column setup, so the table applies it as one
                ' initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' Copies only table-level settings from the source table; columns and rows are not
                ' copied here.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are set only when the source differs from
                ' its DataSet, so otherwise the values stay inherited from the DataSet. The source
                ' table must belong to a DataSet, or these comparisons fail on a null DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two equal cultures count as the
                ' same even when they are different objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whatever their values, since they are not
                ' inherited from the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data.
                MyBase.New(info, context)
                ' InitVars then rebinds the cached column fields to the restored columns, without
                ' creating new ones.
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterFlagColumn() As Global.System.Data.DataColumn
                Get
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
                    ' Counts every row in the collection, including rows marked Deleted that have
                    ' not yet been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexMasterExtHstRow
                Get
                    ' The cast is safe because this table creates only typed rows; an index
                    ' outside zero to Count minus one throws from the underlying row collection.
                    Return CType(Me.Rows(index),LorvoVexMasterExtHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised before a row change is committed, with the affected row already cast to the
            ''' typed row class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtHstRowChanging As LorvoVexMasterExtHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row change is committed, following the untyped RowChanged event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexMasterExtHstRowChanged As LorvoVexMasterExtHstRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
