' Defines strongly typed DataTable classes nested in the DsProGenBo DataSet. In the first table,
' InitClass creates eleven columns in a fixed order with their null and length rules. InitVars
' re-finds those columns by name after deserialization or cloning, and the column properties hand
' out the cached DataColumn fields. Rows are made through NewRow, which calls back into
' NewRowFromBuilder so each row is the typed row class; the add, remove and row-event members wrap
' the base DataTable members with typed arguments. GetTypedTableSchema supplies the XML schema
' type for serialization and adds the DataSet schema to the caller's schema set unless a
' byte-identical copy is already there. The second table either sets its name and runs InitClass
' between BeginInit and EndInit, or copies table-level settings from an existing table.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pLorvoVexPositionSettMasterDetailSelectDataTable
        Inherits TypedTableBase(Of pLorvoVexPositionSettMasterDetailSelectRow)
        
        ''' <summary>
        ''' Deserialization constructor: the base constructor rebuilds columns and rows from the
        ''' serialized data, and InitVars then binds the column fields to those rebuilt columns by
        ''' name; without that call every column property would return Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached qSettleID column, a required String of at most 19 characters as set
        ''' in InitClass; like the other column properties it returns Nothing until InitClass or
        ''' InitVars has assigned the field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qSettleIDColumn() As DataColumn
            Get
                Return Me.columnqSettleID
            End Get
        End Property
        
        ''' <summary>
        ''' Required String column of at most 19 characters, second in the column order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As DataColumn
            Get
                Return Me.columnqEventTrxID
            End Get
        End Property
        
        ''' <summary>
        ''' Required Date column, third in the column order, so the first Date argument of the
        ''' value-list Add overload lands here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleDateColumn() As DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property
        
        ''' <summary>
        ''' Required Decimal column with no length limit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleAmtColumn() As DataColumn
            Get
                Return Me.columnSettleAmt
            End Get
        End Property
        
        ''' <summary>
        ''' Required String column limited to 15 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        ''' <summary>
        ''' Required String column limited to 20 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleBankAccColumn() As DataColumn
            Get
                Return Me.columnSettleBankAcc
            End Get
        End Property
        
        ''' <summary>
        ''' Required String column limited to 20 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        ''' <summary>
        ''' Required String column limited to 20 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Required Date column, ninth in the column order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' Required String column limited to 2 characters, the tightest length limit in the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
        ''' <summary>
        ''' Last column in the order, a required Date; it receives the final argument of the
        ''' value-list Add overload.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccDateColumn() As DataColumn
            Get
                Return Me.columnAccDate
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in the Rows collection, including rows marked Deleted but not yet
        ''' accepted; detached rows from NewpLorvoVexPositionSettMasterDetailSelectRow are not
        ''' counted until added.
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
        ''' Typed indexer over Rows; the cast holds because NewRowFromBuilder makes the table's rows
        ''' the typed row class, and an index outside 0 to Count - 1 throws from the Rows
        ''' collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionSettMasterDetailSelectRow
            Get
                Return CType(Me.Rows(index),pLorvoVexPositionSettMasterDetailSelectRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adds a row already built with NewpLorvoVexPositionSettMasterDetailSelectRow. Rows.Add
        ''' enforces the AllowDBNull settings from InitClass, so a row with any column still DBNull
        ''' is rejected, and a row that already belongs to a table cannot be added again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexPositionSettMasterDetailSelectRow(ByVal row As pLorvoVexPositionSettMasterDetailSelectRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one step from eleven values given in column order. For example,
        ''' passing qTrnCode as "ABC" fails because that column allows at most 2 characters, and
        ''' since the exception comes from setting ItemArray, nothing is added to the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexPositionSettMasterDetailSelectRow(ByVal qSettleID As String, ByVal qEventTrxID As String, ByVal SettleDate As Date, ByVal SettleAmt As Decimal, ByVal qFundCode As String, ByVal SettleBankAcc As String, ByVal qCPCode As String, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal qTrnCode As String, ByVal AccDate As Date) As pLorvoVexPositionSettMasterDetailSelectRow
            ' NewRow creates a detached typed row whose columns start as DBNull.
            Dim rowpLorvoVexPositionSettMasterDetailSelectRow As pLorvoVexPositionSettMasterDetailSelectRow = CType(Me.NewRow,pLorvoVexPositionSettMasterDetailSelectRow)
            ' The array order must match the column order in InitClass, because ItemArray assigns
            ' values by position.
            Dim columnValuesArray() As Object = New Object() {qSettleID, qEventTrxID, SettleDate, SettleAmt, qFundCode, SettleBankAcc, qCPCode, KeyInBy, KeyInDate, qTrnCode, AccDate}
            ' Length and type checks run here, before the row joins the table.
            rowpLorvoVexPositionSettMasterDetailSelectRow.ItemArray = columnValuesArray
            ' Adding the row runs the null checks and fires the RowChanging and RowChanged
            ' overrides below with an Add action.
            Me.Rows.Add(rowpLorvoVexPositionSettMasterDetailSelectRow)
            Return rowpLorvoVexPositionSettMasterDetailSelectRow
        End Function
        
        ''' <summary>
        ''' Copies the schema without rows. The base Clone builds the new table through
        ''' CreateInstance, and InitVars then points the copy's column fields at the copy's own
        ''' columns, so its properties return the copy's columns rather than this table's.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As pLorvoVexPositionSettMasterDetailSelectDataTable = CType(MyBase.Clone,pLorvoVexPositionSettMasterDetailSelectDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base Clone and Copy create this typed class instead of a plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New pLorvoVexPositionSettMasterDetailSelectDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each column field to the column of the same name already in Columns; a name that
        ''' is not found leaves its field as Nothing rather than throwing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        
        ''' <summary>
        ''' Builds the columns from scratch, unlike InitVars, which only finds columns that already
        ''' exist.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here sets the positions used by the ItemArray
            ' overload of AddpLorvoVexPositionSettMasterDetailSelectRow.
            Me.columnqSettleID = New DataColumn("qSettleID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqSettleID)
            Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventTrxID)
            Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnSettleAmt = New DataColumn("SettleAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleAmt)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnSettleBankAcc = New DataColumn("SettleBankAcc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleBankAcc)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            ' Every one of the eleven columns is made required; MaxLength is set only on the
            ' String columns, since the Date and Decimal columns have no length.
            Me.columnqSettleID.AllowDBNull = false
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
            ' With a two-character limit, "AB" fits and "ABC" is refused when assigned.
            Me.columnqTrnCode.MaxLength = 2
            Me.columnAccDate.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a typed row shaped by this table's columns, with every column starting as
        ''' DBNull; since all columns are required, each must be set before the row is added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexPositionSettMasterDetailSelectRow() As pLorvoVexPositionSettMasterDetailSelectRow
            ' The new row is detached. It has no effect on Count or on events until it is passed
            ' to AddpLorvoVexPositionSettMasterDetailSelectRow.
            Return CType(Me.NewRow,pLorvoVexPositionSettMasterDetailSelectRow)
        End Function
        
        ''' <summary>
        ''' Called by the base table whenever it creates a row, so the table's rows are the typed
        ''' row class and the casts in the indexer and event overrides succeed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New pLorvoVexPositionSettMasterDetailSelectRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class this table holds; the base DataTable uses it when
        ''' it builds arrays of rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(pLorvoVexPositionSettMasterDetailSelectRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first, then re-raises the change as a typed event carrying the
        ''' row and its DataRowAction, but only when some handler is attached, so no event object is
        ''' built otherwise.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pLorvoVexPositionSettMasterDetailSelectRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionSettMasterDetailSelectRowChanged(Me, New pLorvoVexPositionSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionSettMasterDetailSelectRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for the notice sent before a change is applied; an exception thrown by a
        ''' handler escapes from the call that caused the change, such as Rows.Add or a column
        ''' assignment.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexPositionSettMasterDetailSelectRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionSettMasterDetailSelectRowChanging(Me, New pLorvoVexPositionSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionSettMasterDetailSelectRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is deleted; the row passed on is then in the Deleted state, so
        ''' reading its current values throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexPositionSettMasterDetailSelectRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionSettMasterDetailSelectRowDeleted(Me, New pLorvoVexPositionSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionSettMasterDetailSelectRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion takes effect, so handlers can still read the row's values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexPositionSettMasterDetailSelectRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionSettMasterDetailSelectRowDeleting(Me, New pLorvoVexPositionSettMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexPositionSettMasterDetailSelectRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes and detaches the row at once, leaving no Deleted row behind, unlike
        ''' Delete on the row, which keeps it in the table in the Deleted state.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexPositionSettMasterDetailSelectRow(ByVal row As pLorvoVexPositionSettMasterDetailSelectRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the complex type that describes this table to XML serialization: a sequence
        ''' allowing any number of elements from the XML Schema namespace followed by a diffgram
        ''' element, plus fixed namespace and tableTypeName attributes. It also makes sure xs holds
        ''' the DsProGenBo schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance supplies the namespace and the serializable schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means the inline schema elements may be
            ' absent or repeated without bound.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with MaxOccurs left at its default of one makes exactly one diffgram
            ' element required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pLorvoVexPositionSettMasterDetailSelectDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A schema is only skipped when xs already has one with the same target namespace and
            ' identical written bytes; any other case falls through to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1, and each candidate is written
                    ' into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 lets one stream be reused for each candidate schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first, so schemas of different size are never read
                        ' byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until the end of s1 or the first unequal
                            ' byte. For two 500-byte schemas that differ at index 10, reading that
                            ' byte advances s1 to position 11, which is not 500, so the match
                            ' fails and the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the existing
                            ' schema is kept and the type is returned without adding a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema with this target namespace exists in xs or none matched byte
            ' for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_EodExchangeCheckDataTable
        Inherits TypedTableBase(Of sp_EodExchangeCheckRow)
        
        ''' <summary>
        ''' These fields cache the table's DataColumn objects so the column properties need no name
        ''' lookup.
        ''' </summary>
        Private columnFundCurrency As DataColumn
        
        Private columnStockCurrency As DataColumn
        
        Private columnPassFlag As DataColumn
        
        Private columnMessage As DataColumn
        
        Private columnFXSource As DataColumn
        
        ''' <summary>
        ''' Names the table sp_EodExchangeCheck, then builds its columns between BeginInit and
        ''' EndInit so the setup is applied as one initialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_EodExchangeCheck"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table without its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only where the source differs from its
        ''' DataSet, so values the source inherits stay inherited; the source must belong to a
        ''' DataSet, because table.DataSet is read without a check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names through ToString.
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
        
        ''' <summary>
        ''' Deserialization constructor; InitVars rebinds the cached column fields to the columns
        ''' restored by the base constructor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached FundCurrency column, or Nothing if the field has not been assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundCurrencyColumn() As DataColumn
            Get
                Return Me.columnFundCurrency
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
