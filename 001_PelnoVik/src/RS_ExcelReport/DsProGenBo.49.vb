' Defines two strongly typed DataTables nested in the DsProGenBo DataSet:
' pLorvoVexPositionSettMasterDetailSelectDataTable, whose eleven columns all reject DBNull, and
' sp_EodExchangeCheckDataTable, which holds five column fields. In the first table, InitClass
' creates the columns in a fixed order and caches them in fields. InitVars rebinds those fields by
' column name whenever the column set comes from somewhere else, such as deserialization or Clone.
' Rows are created through NewRowFromBuilder as typed rows, so the indexer, the add methods and
' the typed events can cast base rows directly. GetTypedTableSchema supplies the XML schema used
' when the table is serialized, and it adds the DataSet's schema to a schema set only when no
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionSettMasterDetailSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionSettMasterDetailSelectRow)
            
            ''' <summary>
            ''' Deserialization constructor. The base constructor rebuilds the columns and rows from
            ''' the serialized data but knows nothing of this class's cached column fields. InitVars
            ''' must run after it so that the fields refer to the restored columns; otherwise the
            ''' Column properties would return unset references.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns the field cached by InitClass or InitVars. Whichever of
            ''' those ran last decides which DataColumn instance a caller gets. Use these objects as
            ''' typed keys for row access instead of repeating column-name strings.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSettleIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqSettleID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleBankAccColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleBankAcc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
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
            Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count also counts rows whose RowState is Deleted until AcceptChanges runs. With
            ''' 5 rows and one of them deleted but not yet accepted, Count still returns 5.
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
            ''' Index access goes straight to Rows, so an index outside 0..Count-1 throws. The cast
            ''' cannot fail because NewRowFromBuilder only ever creates rows of this type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionSettMasterDetailSelectRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexPositionSettMasterDetailSelectRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only from the OnRow* overrides below, each after
            ''' the matching base DataTable event has fired.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionSettMasterDetailSelectRowChanging As pLorvoVexPositionSettMasterDetailSelectRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionSettMasterDetailSelectRowChanged As pLorvoVexPositionSettMasterDetailSelectRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionSettMasterDetailSelectRowDeleting As pLorvoVexPositionSettMasterDetailSelectRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionSettMasterDetailSelectRowDeleted As pLorvoVexPositionSettMasterDetailSelectRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from NewpLorvoVexPositionSettMasterDetailSelectRow on this same
            ''' table and must not already belong to a table; Rows.Add throws in either case. Null
            ''' checks on the columns are applied at this point.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionSettMasterDetailSelectRow(ByVal row As pLorvoVexPositionSettMasterDetailSelectRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and appends a row in one call. A detached row is created through
            ''' NewRow, filled positionally through ItemArray, and then added, which raises the
            ''' Changing and Changed events with Action Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionSettMasterDetailSelectRow( _
                        ByVal qSettleID As String,  _
                        ByVal qEventTrxID As String,  _
                        ByVal SettleDate As Date,  _
                        ByVal SettleAmt As Decimal,  _
                        ByVal qFundCode As String,  _
                        ByVal SettleBankAcc As String,  _
                        ByVal qCPCode As String,  _
                        ByVal KeyInBy As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal qTrnCode As String,  _
                        ByVal AccDate As Date) As pLorvoVexPositionSettMasterDetailSelectRow
                Dim row0 As pLorvoVexPositionSettMasterDetailSelectRow = CType(Me.NewRow,pLorvoVexPositionSettMasterDetailSelectRow)
                ' The array order must match the column ordinals set by InitClass. Swapping
                ' SettleDate and SettleAmt here would put a Date into the Decimal column, and the
                ' conversion would throw.
                Dim columnValuesArray() As Object = New Object() {qSettleID, qEventTrxID, SettleDate, SettleAmt, qFundCode, SettleBankAcc, qCPCode, KeyInBy, KeyInDate, qTrnCode, AccDate}
                ' ItemArray checks each value against its column's type and MaxLength. A qTrnCode
                ' of "ABC" (3 characters) against a MaxLength of 2 throws, and the row is never
                ' added.
                row0.ItemArray = columnValuesArray
                Me.Rows.Add(row0)
                Return row0
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema but not the data, and it builds the new table
                ' through CreateInstance, so this cast holds. InitVars then points the clone's
                ' fields at the clone's own columns.
                Dim cln As pLorvoVexPositionSettMasterDetailSelectDataTable = CType(MyBase.Clone,pLorvoVexPositionSettMasterDetailSelectDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Base operations that need a fresh empty table of the same kind, such as Clone, call
            ''' this override so that the result stays typed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pLorvoVexPositionSettMasterDetailSelectDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqSettleID = MyBase.Columns("qSettleID")
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnSettleDate = MyBase.Columns("SettleDate")
                Me.columnSettleAmt = MyBase.Columns("SettleAmt")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnSettleBankAcc = MyBase.Columns("SettleBankAcc")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnAccDate = MyBase.Columns("AccDate")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes their ordinal positions, which
                ' the ItemArray in AddpLorvoVexPositionSettMasterDetailSelectRow depends on.
                Me.columnqSettleID = New Global.System.Data.DataColumn("qSettleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSettleID)
                Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnSettleAmt = New Global.System.Data.DataColumn("SettleAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleAmt)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnSettleBankAcc = New Global.System.Data.DataColumn("SettleBankAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleBankAcc)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                ' Every column in this table rejects DBNull. A row created with
                ' NewpLorvoVexPositionSettMasterDetailSelectRow must have all eleven values set
                ' before Rows.Add, or the add throws.
                Me.columnqSettleID.AllowDBNull = false
                ' MaxLength applies only to the string columns. Here qSettleID accepts up to 19
                ' characters, and a 20-character value is rejected when it is assigned.
                Me.columnqSettleID.MaxLength = 19
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnSettleDate.AllowDBNull = false
                Me.columnSettleAmt.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnSettleBankAcc.AllowDBNull = false
                Me.columnSettleBankAcc.MaxLength = 20
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnAccDate.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionSettMasterDetailSelectRow() As pLorvoVexPositionSettMasterDetailSelectRow
                ' NewRow fills the row with column defaults and goes through NewRowFromBuilder.
                ' The row stays detached, and out of Rows, until it is passed to the add method.
                Return CType(Me.NewRow,pLorvoVexPositionSettMasterDetailSelectRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' DataTable calls this hook for every row it creates, whether through NewRow,
                ' ImportRow or loading data. That makes every row in the table the typed row
                ' class.
                Return New pLorvoVexPositionSettMasterDetailSelectRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The base table uses this type when it builds arrays of rows, so that methods
                ' like Select return arrays of the typed row.
                Return GetType(pLorvoVexPositionSettMasterDetailSelectRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the plain RowChanged event run before
                ' handlers of the typed event. The Nothing test reads the event's hidden backing
                ' delegate and skips building event arguments when no one has subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexPositionSettMasterDetailSelectRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionSettMasterDetailSelectRowChanged(Me, New pLorvoVexPositionSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The Changing event fires before the change is applied. An exception thrown by
                ' any handler here propagates and cancels the add or edit.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionSettMasterDetailSelectRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionSettMasterDetailSelectRowChanging(Me, New pLorvoVexPositionSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' In the Deleted event the row's RowState is already Deleted. Reading its current
                ' values from a handler throws, so handlers should use the Original row version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionSettMasterDetailSelectRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionSettMasterDetailSelectRowDeleted(Me, New pLorvoVexPositionSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The Deleting event fires while the row's values are still readable. It is the
                ' last point at which handlers can inspect the row before deletion.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionSettMasterDetailSelectRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionSettMasterDetailSelectRowDeleting(Me, New pLorvoVexPositionSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionSettMasterDetailSelectRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionSettMasterDetailSelectRow(ByVal row As pLorvoVexPositionSettMasterDetailSelectRow)
                ' Rows.Remove acts as Delete followed by AcceptChanges, so the row is detached
                ' immediately rather than kept as Deleted. Any later update pass will see no
                ' pending deletion for it.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard allows any number of schema elements, including none, ahead
                ' of the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element in the diffgram namespace,
                ' which is the form the table's rows take when serialized.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attributes let a reader match the serialized payload to this DataSet
                ' namespace and to this table type by name.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionSettMasterDetailSelectDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A set may already hold schemas for this target namespace, for example when
                ' several typed tables from the same DataSet are serialized together. Each one is
                ' compared byte for byte so that the same schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for each candidate. Truncating it first ensures that
                            ' bytes from a longer earlier schema do not remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot match, so the byte comparison
                            ' runs only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' This loop stops at the end of s1 or at the first differing byte.
                                ' With equal lengths of 100 and a mismatch at byte 40, Position
                                ' stops at 40, which is not 100, so the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already present, so the type is
                                    ' returned without adding another copy.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when xs has no schema for the namespace or none is
                ' byte-identical. A differing schema with the same target namespace is therefore
                ' added alongside any existing ones.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_EodExchangeCheckDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_EodExchangeCheckRow)
            
            ''' <summary>
            ''' Column references are cached so that the typed row and table accessors avoid looking
            ''' up columns by name.
            ''' </summary>
            Private columnFundCurrency As Global.System.Data.DataColumn
            
            Private columnStockCurrency As Global.System.Data.DataColumn
            
            Private columnPassFlag As Global.System.Data.DataColumn
            
            Private columnMessage As Global.System.Data.DataColumn
            
            Private columnFXSource As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before the columns are built. It is the name the table takes
                ' inside the DataSet and as its element name in XML.
                Me.TableName = "sp_EodExchangeCheck"
                ' BeginInit and EndInit bracket column setup, so schema-related processing is
                ' deferred until all columns exist.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies table-level settings from an untyped table but none of its columns or
                ' rows. The source table must belong to a DataSet, because table.DataSet is
                ' dereferenced without a check.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its DataSet's value. When they match, they are left for this table to inherit
                ' from whichever DataSet it later joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name strings rather than by object
                ' reference, so equal cultures held in different objects count as the same.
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
                ' As with the first table, InitVars runs after the base has restored the columns
                ' so that the cached fields point at them.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached FundCurrency column, which is valid once the constructor
                    ' or InitVars has run.
                    Return Me.columnFundCurrency
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
