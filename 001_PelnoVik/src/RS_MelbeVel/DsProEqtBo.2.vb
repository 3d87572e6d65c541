' Defines part of a strongly typed DataSet with two tables of dividend-voucher and
' bonus-freeze-unit records: a set of typed columns, typed rows, lookups by composite key and
' typed change events. Columns are built in InitClass on first construction, and InitVars re-binds
' the typed column fields by name whenever the table's columns already exist, as after cloning or
' deserialization. Adds and removes go through the standard Rows collection, and the row-change
' overrides forward each base DataTable notification to a typed event. GetTypedTableSchema gives
' XML serialization a schema and registers the DataSet schema in the caller's set only once.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_MelbeVel
Partial Public Class DsProEqtBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoEqtDivVoucherTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoEqtDivVoucherTrnRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoEqtDivVoucherTrnRow(ByVal qVoucherID As String, ByVal qEvtDeclareID As String, ByVal DividendNo As String, ByVal WarrantNo As String, ByVal TypeOfDiv As String, ByVal ForYearEnded As Date, ByVal PaymentDate As Date, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoEqtDivVoucherTrnRow
            ' Creates a detached row typed by NewRowFromBuilder, fills it positionally, then
            ' attaches it; the row is not part of the table until Rows.Add.
            Dim rowBoEqtDivVoucherTrnRow As BoEqtDivVoucherTrnRow = CType(Me.NewRow,BoEqtDivVoucherTrnRow)
            ' Value order must match the column order added in InitClass: qVoucherID is index 0
            ' and ForYearEnded index 5, so swapping two arguments silently writes them into the
            ' wrong columns or fails the type conversion.
            Dim columnValuesArray() As Object = New Object() {qVoucherID, qEvtDeclareID, DividendNo, WarrantNo, TypeOfDiv, ForYearEnded, PaymentDate, KeyInDate, KeyInBy}
            rowBoEqtDivVoucherTrnRow.ItemArray = columnValuesArray
            ' Adding a second row with the same qVoucherID and qEvtDeclareID pair as an existing
            ' row violates the primary-key constraint from InitClass and throws instead of adding.
            Me.Rows.Add(rowBoEqtDivVoucherTrnRow)
            Return rowBoEqtDivVoucherTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqVoucherIDqEvtDeclareID(ByVal qVoucherID As String, ByVal qEvtDeclareID As String) As BoEqtDivVoucherTrnRow
            ' Find matches the values positionally against the primary key set in InitClass
            ' (qVoucherID then qEvtDeclareID) and returns Nothing when no row has that pair.
            Return CType(Me.Rows.Find(New Object() {qVoucherID, qEvtDeclareID}),BoEqtDivVoucherTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone copies the table's structure; InitVars then looks the columns up by
            ' name so the typed column fields refer to the clone's own DataColumn objects.
            Dim cln As BoEqtDivVoucherTrnDataTable = CType(MyBase.Clone,BoEqtDivVoucherTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by the base class whenever it needs a fresh table of the same type, so clones
            ' stay BoEqtDivVoucherTrnDataTable rather than plain DataTable.
            Return New BoEqtDivVoucherTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks up existing columns by name rather than creating them, so it only works after
            ' the columns are present; a renamed column leaves its field as Nothing.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Builds the nine columns in a fixed order; that order is the positional order used by
            ' ItemArray in AddBoEqtDivVoucherTrnRow.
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
            ' The True argument makes this unique constraint the table's primary key, which is
            ' what FindByqVoucherIDqEvtDeclareID and Rows.Find rely on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqVoucherID, Me.columnqEvtDeclareID}, true))
            ' Both key columns reject DBNull. String columns with a MaxLength reject longer
            ' values, for example a 41-character qVoucherID or a 21-character qEvtDeclareID.
            Me.columnqVoucherID.AllowDBNull = false
            Me.columnqVoucherID.MaxLength = 40
            Me.columnqEvtDeclareID.AllowDBNull = false
            Me.columnqEvtDeclareID.MaxLength = 20
            Me.columnDividendNo.MaxLength = 10
            Me.columnWarrantNo.MaxLength = 50
            Me.columnTypeOfDiv.MaxLength = 50
            ' KeyInDate and KeyInBy must be set on every row, while DividendNo, WarrantNo,
            ' TypeOfDiv and the other two dates may be left as DBNull.
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoEqtDivVoucherTrnRow() As BoEqtDivVoucherTrnRow
            ' Returns a detached row with the table's schema; it must still be added with Rows.Add
            ' before it counts toward Rows or key lookups.
            Return CType(Me.NewRow,BoEqtDivVoucherTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base class calls this for every new row, which is why rows from this table can
            ' always be cast to BoEqtDivVoucherTrnRow.
            Return New BoEqtDivVoucherTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class the row type to use when it builds arrays of this table's rows.
            Return GetType(BoEqtDivVoucherTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The base notification runs first, so untyped RowChanged handlers see the change
            ' before typed handlers; the typed event is raised only when at least one handler is
            ' attached.
            If (Not (Me.BoEqtDivVoucherTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent BoEqtDivVoucherTrnRowChanged(Me, New BoEqtDivVoucherTrnRowChangeEvent(CType(e.Row,BoEqtDivVoucherTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Throwing from a typed RowChanging handler propagates out of the pending change in
            ' the same way as a base RowChanging handler.
            If (Not (Me.BoEqtDivVoucherTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent BoEqtDivVoucherTrnRowChanging(Me, New BoEqtDivVoucherTrnRowChangeEvent(CType(e.Row,BoEqtDivVoucherTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' The same forwarding applies to deletions; e.Action reports the kind of change, for
            ' example Delete.
            If (Not (Me.BoEqtDivVoucherTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoEqtDivVoucherTrnRowDeleted(Me, New BoEqtDivVoucherTrnRowChangeEvent(CType(e.Row,BoEqtDivVoucherTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoEqtDivVoucherTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoEqtDivVoucherTrnRowDeleting(Me, New BoEqtDivVoucherTrnRowChangeEvent(CType(e.Row,BoEqtDivVoucherTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoEqtDivVoucherTrnRow(ByVal row As BoEqtDivVoucherTrnRow)
            ' Rows.Remove drops the row outright instead of marking it Deleted, so a later adapter
            ' update will not treat it as a deletion.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the complex type that XML serialization uses for this table: an open sequence
            ' plus two fixed attributes identifying the DataSet namespace and the table type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProEqtBo = New DsProEqtBo()
            ' The first wildcard accepts zero or more inline XML Schema elements; Decimal.MaxValue
            ' stands for an unbounded occurrence count.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element in the diffgram namespace, the
            ' format DataSet uses to serialize row data with its change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed attribute values let a reader map the serialized content back to this
            ' DataSet namespace and this table type.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoEqtDivVoucherTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' A throwaway DataSet instance supplies both its namespace and its schema, so this
            ' shared method needs no existing table.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already has schemas for this target namespace, each is compared with
            ' the DataSet schema so the same schema is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once; each candidate is written into s2 after
                    ' truncating it, so s2 holds only the current schema's bytes.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Differing lengths rule out a match cheaply before any byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the end of s1 or at the
                            ' first pair of bytes that differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a match, so the type is
                            ' returned without adding the schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed on every path, including the early return inside the
                    ' loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or the comparison loop never reaches the end of
            ' s1 for any candidate; the DataSet schema is then added to the caller's set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaEqtBonusFreezeUnitTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaEqtBonusFreezeUnitTrnRow)
        
        ''' <summary>
        ''' Each column field is set by InitClass on construction or by InitVars after
        ''' deserialization and is exposed read-only through the matching Column property.
        ''' </summary>
        Private columnqMasterID As Global.System.Data.DataColumn
        
        Private columnqFreezeID As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnFreezeUnit As Global.System.Data.DataColumn
        
        Private columnFreezeDate As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnKeyinDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Sets the table name before building the columns; BeginInit and EndInit keep the
            ' table in initialization mode while InitClass adds columns and constraints.
            MyBase.New
            Me.TableName = "aaEqtBonusFreezeUnitTrn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies settings from an existing table; table.DataSet must not be Nothing, since
            ' each comparison reads it.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value, so otherwise this table keeps inheriting those settings from
            ' the DataSet it joins.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns from the serialized data, so InitVars only
            ' binds the typed fields to them; calling InitClass here would try to add columns
            ' whose names already exist.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
            Get
                ' Returns whichever DataColumn InitClass or InitVars last bound; it is Nothing if
                ' neither has run on this instance.
                Return Me.columnqMasterID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFreezeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFreezeID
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
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FreezeUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFreezeUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FreezeDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFreezeDate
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyinDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyinDate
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Browsable(False) hides this count from design-time property grids; it equals
                ' Rows.Count, including rows marked Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaEqtBonusFreezeUnitTrnRow
            Get
                ' Index is zero-based over Rows; an index outside zero to Count minus one raises
                ' the collection's out-of-range error before the cast.
                Return CType(Me.Rows(index),aaEqtBonusFreezeUnitTrnRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events carry typed rows and are raised only from row-change overrides like
        ''' those on the other table.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaEqtBonusFreezeUnitTrnRowChanging As aaEqtBonusFreezeUnitTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaEqtBonusFreezeUnitTrnRowChanged As aaEqtBonusFreezeUnitTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaEqtBonusFreezeUnitTrnRowDeleting As aaEqtBonusFreezeUnitTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaEqtBonusFreezeUnitTrnRowDeleted As aaEqtBonusFreezeUnitTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaEqtBonusFreezeUnitTrnRow(ByVal row As aaEqtBonusFreezeUnitTrnRow)
            ' The row must be detached and belong to this table, as when created by the table's
            ' NewRow; Rows.Add rejects a row that already belongs to a table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaEqtBonusFreezeUnitTrnRow(ByVal qMasterID As String, ByVal qFreezeID As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal FreezeUnit As Decimal, ByVal FreezeDate As Date, ByVal MaturityDate As Date, ByVal KeyinDate As Date, ByVal KeyInBy As String) As aaEqtBonusFreezeUnitTrnRow
            ' Same positional fill as the other table's add method: the nine values go to
            ' qMasterID, qFreezeID, qFundCode, qStockCode, FreezeUnit, FreezeDate, MaturityDate,
            ' KeyinDate and KeyInBy in that order.
            Dim rowaaEqtBonusFreezeUnitTrnRow As aaEqtBonusFreezeUnitTrnRow = CType(Me.NewRow,aaEqtBonusFreezeUnitTrnRow)
            ' FreezeUnit is boxed as Decimal and the three dates as Date, so through this overload
            ' none of them can be left as DBNull.
            Dim columnValuesArray() As Object = New Object() {qMasterID, qFreezeID, qFundCode, qStockCode, FreezeUnit, FreezeDate, MaturityDate, KeyinDate, KeyInBy}
            rowaaEqtBonusFreezeUnitTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaEqtBonusFreezeUnitTrnRow)
            Return rowaaEqtBonusFreezeUnitTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFreezeIDqMasterID(ByVal qFreezeID As String, ByVal qMasterID As String) As aaEqtBonusFreezeUnitTrnRow
            ' The key values go in the order qFreezeID then qMasterID, and Rows.Find matches them
            ' positionally against the table's primary key columns; the result is Nothing when no
            ' row matches.
            Return CType(Me.Rows.Find(New Object() {qFreezeID, qMasterID}),aaEqtBonusFreezeUnitTrnRow)
        End Function
        
    End Class
    
End Class
End Namespace
