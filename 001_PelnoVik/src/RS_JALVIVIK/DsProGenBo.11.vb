' Adds typed row-event forwarding, row removal and XML schema export to one table of DsProGenBo,
' and defines a second typed table with six required columns keyed by qEventTrxID. Each table
' overrides the DataTable row-change hooks, calls the base hook first, then casts the row and
' raises its own typed event. In the second table, InitClass builds the columns once during
' construction. InitVars later rebinds the cached column fields by name after a clone or
' deserialization, so both methods must agree on column names. GetTypedTableSchema describes the
' table for XML serialization and adds the dataset schema to the caller's schema set unless a
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexSettlementMasterDetailSelectDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexSettlementMasterDetailSelectRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base hook runs before the typed event so DataTable's own handling comes first.
            ' The Nothing check reads the event's hidden backing delegate and skips building event
            ' arguments when no handler is attached.
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexSettlementMasterDetailSelectRowChangingEvent) Is Nothing) Then
                ' The cast of e.Row to the typed row class throws InvalidCastException for any row
                ' that is not that class.
                RaiseEvent pLorvoVexSettlementMasterDetailSelectRowChanging(Me, New pLorvoVexSettlementMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexSettlementMasterDetailSelectRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanging: base notification first, then the typed Deleted event
            ' only if a handler is attached.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexSettlementMasterDetailSelectRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexSettlementMasterDetailSelectRowDeleted(Me, New pLorvoVexSettlementMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexSettlementMasterDetailSelectRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting fires before the row is marked deleted, so handlers still see the row's
            ' current values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexSettlementMasterDetailSelectRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexSettlementMasterDetailSelectRowDeleting(Me, New pLorvoVexSettlementMasterDetailSelectRowChangeEvent(CType(e.Row,pLorvoVexSettlementMasterDetailSelectRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexSettlementMasterDetailSelectRow(ByVal row As pLorvoVexSettlementMasterDetailSelectRow)
            ' Rows.Remove takes the row out of the collection entirely, like Delete followed by
            ' AcceptChanges, so the row is no longer tracked as a pending deletion.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The returned type describes the table's XML as a sequence holding any XML Schema
            ' content followed by a diffgram element, plus two fixed attributes naming the dataset
            ' namespace and this table type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DsProGenBo is created only to read its Namespace and serializable schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded maxOccurs, so any
            ' number of schema elements, including none, may appear.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs is left at its default of 1, so exactly one diffgram element is required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pLorvoVexSettlementMasterDetailSelectDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The dataset schema is added only when needed. If the set already holds schemas under
            ' the same target namespace, each one is serialized and compared byte by byte with
            ' this dataset's schema, and a match returns early without adding a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds the dataset schema's bytes once; s2 is refilled for each candidate
                    ' schema.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write stops bytes from a longer earlier
                        ' candidate from remaining in the stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first as a cheap filter. For example, a
                        ' 1200-byte s1 against a 1180-byte candidate skips the byte loop and moves
                        ' to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per iteration. The loop stops at the
                            ' first unequal pair or when s1 is exhausted.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as finding an identical schema, so
                            ' the type is returned and xs is left unchanged.
                            If (s1.Position = s1.Length) Then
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
            ' This is reached when no schema shares the namespace or none compared equal. Adding
            ' the schema lets the namespace attribute resolve, and the same type is returned
            ' either way.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pLorvoVexPositionTrnLookUpDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTrnLookUpRow)
        
        ''' <summary>
        ''' The column fields are cached references set by InitClass for a new table and by InitVars
        ''' after a clone or deserialization. The Column properties return them directly.
        ''' </summary>
        Private columnqEventTrxID As Global.System.Data.DataColumn
        
        Private columnAccDate As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnUnitFaceValue As Global.System.Data.DataColumn
        
        Private columnTradeDate As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before InitClass so the columns and constraint are created on a
            ' table that already has its final name.
            Me.TableName = "pLorvoVexPositionTrnLookUp"
            ' BeginInit and EndInit bracket the column and constraint setup so it is applied as
            ' one initialization.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when they differ from the
            ' source table's DataSet, so values inherited from the dataset stay inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, such as a culture name, rather than by
            ' object identity.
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
            ' The base serialization constructor restores the columns from info, so InitVars only
            ' looks up the existing columns and does not run InitClass.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEventTrxID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccDate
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
        Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges removes them.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnLookUpRow
            Get
                ' An index outside 0 to Count minus 1 fails in Rows(index) before the cast.
                Return CType(Me.Rows(index),pLorvoVexPositionTrnLookUpRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events carry the typed row and are raised by the OnRow overrides below,
        ''' always after the base DataTable event for the same change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnLookUpRowChanging As pLorvoVexPositionTrnLookUpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnLookUpRowChanged As pLorvoVexPositionTrnLookUpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnLookUpRowDeleting As pLorvoVexPositionTrnLookUpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnLookUpRowDeleted As pLorvoVexPositionTrnLookUpRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexPositionTrnLookUpRow(ByVal row As pLorvoVexPositionTrnLookUpRow)
            ' The row should come from this table's NewRow; Rows.Add rejects a row that belongs to
            ' another table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexPositionTrnLookUpRow(ByVal qEventTrxID As String, ByVal AccDate As Date, ByVal qFundCode As String, ByVal UnitFaceValue As Decimal, ByVal TradeDate As Date, ByVal MaturityDate As Date) As pLorvoVexPositionTrnLookUpRow
            ' The array order must match the column order from InitClass: qEventTrxID, AccDate,
            ' qFundCode, UnitFaceValue, TradeDate, MaturityDate. A qEventTrxID already present
            ' makes Rows.Add throw ConstraintException, and too-long strings are rejected when
            ' ItemArray is assigned.
            Dim rowpLorvoVexPositionTrnLookUpRow As pLorvoVexPositionTrnLookUpRow = CType(Me.NewRow,pLorvoVexPositionTrnLookUpRow)
            Dim columnValuesArray() As Object = New Object() {qEventTrxID, AccDate, qFundCode, UnitFaceValue, TradeDate, MaturityDate}
            rowpLorvoVexPositionTrnLookUpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpLorvoVexPositionTrnLookUpRow)
            Return rowpLorvoVexPositionTrnLookUpRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pLorvoVexPositionTrnLookUpRow
            ' Find searches the primary key set up by Constraint1. It returns Nothing when no row
            ' has that qEventTrxID.
            Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pLorvoVexPositionTrnLookUpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the copy through CreateInstance and copies the schema without
            ' rows. InitVars then points the clone's fields at its own columns rather than the
            ' original's.
            Dim cln As pLorvoVexPositionTrnLookUpDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnLookUpDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this when it needs a new instance, so clones and copies stay
            ' the typed table class.
            Return New pLorvoVexPositionTrnLookUpDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookups are by column name. A column renamed in InitClass but not here would leave
            ' its field Nothing after Clone or deserialization.
            Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
            Me.columnAccDate = MyBase.Columns("AccDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of the Columns.Add calls sets the column order that the ItemArray in
            ' AddpLorvoVexPositionTrnLookUpRow depends on.
            Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventTrxID)
            Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            ' The True argument makes this unique constraint the table's primary key, which
            ' FindByqEventTrxID relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventTrxID}, true))
            ' Every column is non-nullable, so a row added with any column still unset fails with
            ' NoNullAllowedException.
            Me.columnqEventTrxID.AllowDBNull = false
            Me.columnqEventTrxID.Unique = true
            ' MaxLength limits qEventTrxID to 19 characters and qFundCode to 15. For example, a
            ' 20-character qEventTrxID is rejected on assignment.
            Me.columnqEventTrxID.MaxLength = 19
            Me.columnAccDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnUnitFaceValue.AllowDBNull = false
            Me.columnTradeDate.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexPositionTrnLookUpRow() As pLorvoVexPositionTrnLookUpRow
            ' The new row is detached. It shares this table's schema but is not in Rows until
            ' passed to AddpLorvoVexPositionTrnLookUpRow.
            Return CType(Me.NewRow,pLorvoVexPositionTrnLookUpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow calls this, so every row this table creates is the typed row class and the
            ' CType casts in Item and the event overrides succeed.
            Return New pLorvoVexPositionTrnLookUpRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base DataTable which row class the table holds.
            Return GetType(pLorvoVexPositionTrnLookUpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changed fires after the row change is applied; the typed event follows the base
            ' notification and is built only when a handler exists.
            MyBase.OnRowChanged(e)
            If (Not (Me.pLorvoVexPositionTrnLookUpRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnLookUpRowChanged(Me, New pLorvoVexPositionTrnLookUpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnLookUpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing fires before the change is committed, so a handler that throws can stop the
            ' change.
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexPositionTrnLookUpRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnLookUpRowChanging(Me, New pLorvoVexPositionTrnLookUpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnLookUpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time Deleted fires the row is marked Deleted, so handlers cannot read its
            ' current column values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexPositionTrnLookUpRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnLookUpRowDeleted(Me, New pLorvoVexPositionTrnLookUpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnLookUpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting fires before the row's state changes, so the values are still readable
            ' here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexPositionTrnLookUpRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnLookUpRowDeleting(Me, New pLorvoVexPositionTrnLookUpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnLookUpRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexPositionTrnLookUpRow(ByVal row As pLorvoVexPositionTrnLookUpRow)
            ' Removes the row completely instead of marking it Deleted, so it no longer appears in
            ' Rows or in the table's pending changes.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
