' Typed ADO.NET tables nested in the DsProEqtBo DataSet: one holds position-history rows keyed by
' HistoryDate, qCDSAcc, qFundCode and qStockCode together, the other holds dividend voucher rows.
' InitClass builds each column once, and InitVars looks the same columns up again by name so that
' the cached column fields are valid after Clone or deserialization. Row changes pass through
' DataTable's On* overrides, which run the base handling first and then raise typed events
' carrying the typed row. GetTypedTableSchema describes the table for XML serialization and adds
' the DataSet schema to the caller's set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_MelbeVel
    
    Partial Public Class DsProEqtBo
        Inherits DataSet
        
        Partial Public Class BoEqtCDSPositionHstDataTable
            Inherits TypedTableBase(Of BoEqtCDSPositionHstRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base DataTable has handled the deletion; handlers
            ''' get the typed row and the DataRowAction rather than the untyped
            ''' DataRowChangeEventArgs.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtCDSPositionHstRowDeleted As BoEqtCDSPositionHstRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoEqtCDSPositionHstRow(ByVal row As BoEqtCDSPositionHstRow)
                ' Rows.Add throws if the row already belongs to a table, and throws
                ' ConstraintException if its four key values duplicate a row already present.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoEqtCDSPositionHstRow(ByVal HistoryDate As Date, ByVal qCDSAcc As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal CummUnits As Decimal, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoEqtCDSPositionHstRow
                ' NewRow goes through NewRowFromBuilder, so the result really is a
                ' BoEqtCDSPositionHstRow and the cast cannot fail.
                Dim rowBoEqtCDSPositionHstRow As BoEqtCDSPositionHstRow = CType(Me.NewRow,BoEqtCDSPositionHstRow)
                ' Values are assigned by position, so this order must match the column order
                ' created in InitClass; reordering either side silently puts values into the wrong
                ' columns.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qCDSAcc, qFundCode, qStockCode, CummUnits, KeyInDate, KeyInBy}
                ' Setting ItemArray checks each value against its column, so a qCDSAcc longer than
                ' 19 characters or a KeyInBy longer than 20 throws here, before the row is added.
                rowBoEqtCDSPositionHstRow.ItemArray = columnValuesArray
                ' Adding enforces the composite key: a second row with the same date, account,
                ' fund and stock throws ConstraintException and nothing is returned.
                Me.Rows.Add(rowBoEqtCDSPositionHstRow)
                Return rowBoEqtCDSPositionHstRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByHistoryDateqCDSAccqFundCodeqStockCode(ByVal HistoryDate As Date, ByVal qCDSAcc As String, ByVal qFundCode As String, ByVal qStockCode As String) As BoEqtCDSPositionHstRow
                ' Rows.Find searches the primary key set up by the unique constraint in InitClass,
                ' so the key values must be passed in that column order; it returns Nothing when
                ' no row matches, and the cast passes Nothing through. String matching follows the
                ' table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {HistoryDate, qCDSAcc, qFundCode, qStockCode}),BoEqtCDSPositionHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a new instance from CreateInstance, but
                ' the new table's cached column fields are still empty. InitVars has to run, or
                ' the typed column properties of the clone would return Nothing.
                Dim cln As BoEqtCDSPositionHstDataTable = CType(MyBase.Clone,BoEqtCDSPositionHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning the typed class here is what lets the cast in Clone succeed.
                Return New BoEqtCDSPositionHstDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each field is found by column name, and a name with no matching column leaves
                ' its field Nothing without any error. Renaming a column in InitClass therefore
                ' needs the same change here.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqCDSAcc = MyBase.Columns("qCDSAcc")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnCummUnits = MyBase.Columns("CummUnits")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added sets their ordinal positions, and the
                ' ItemArray assignment in the Add overload relies on those positions.
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqCDSAcc = New DataColumn("qCDSAcc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCDSAcc)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnCummUnits = New DataColumn("CummUnits", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummUnits)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True marks the constraint as the primary key, so these four columns
                ' become the table's PrimaryKey. Find depends on that, and no two rows may share
                ' all four values.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnHistoryDate, Me.columnqCDSAcc, Me.columnqFundCode, Me.columnqStockCode}, true))
                ' No column in this table accepts DBNull, so a row added with any column left
                ' unset throws NoNullAllowedException.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqCDSAcc.AllowDBNull = false
                ' MaxLength applies only to the string columns; the limits are 19, 15, 50 and 20
                ' characters for account, fund, stock and entered-by.
                Me.columnqCDSAcc.MaxLength = 19
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnCummUnits.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoEqtCDSPositionHstRow() As BoEqtCDSPositionHstRow
                ' The returned row is detached. Every column must be filled, because none allows
                ' nulls, and the row must then be added with AddBoEqtCDSPositionHstRow before it
                ' counts in the table.
                Return CType(Me.NewRow,BoEqtCDSPositionHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable calls this from NewRow, which is how untyped row creation yields the
                ' typed row class.
                Return New BoEqtCDSPositionHstRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class this table produces, so it matches what
                ' NewRowFromBuilder builds.
                Return GetType(BoEqtCDSPositionHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first so the standard RowChanged handlers fire before the
                ' typed event. The Nothing check on the event's backing field skips building event
                ' arguments when there are no subscribers.
                MyBase.OnRowChanged(e)
                If (Not (Me.BoEqtCDSPositionHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoEqtCDSPositionHstRowChanged(Me, New BoEqtCDSPositionHstRowChangeEvent(CType(e.Row,BoEqtCDSPositionHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Fires before the change is applied, so typed subscribers see the row while the
                ' change is still pending.
                MyBase.OnRowChanging(e)
                If (Not (Me.BoEqtCDSPositionHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoEqtCDSPositionHstRowChanging(Me, New BoEqtCDSPositionHstRowChangeEvent(CType(e.Row,BoEqtCDSPositionHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Fires after the deletion has been processed; the row is in Deleted state, so
                ' reading its current values throws.
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoEqtCDSPositionHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoEqtCDSPositionHstRowDeleted(Me, New BoEqtCDSPositionHstRowChangeEvent(CType(e.Row,BoEqtCDSPositionHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before the deletion is applied, while the row's values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoEqtCDSPositionHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoEqtCDSPositionHstRowDeleting(Me, New BoEqtCDSPositionHstRowChangeEvent(CType(e.Row,BoEqtCDSPositionHstRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoEqtCDSPositionHstRow(ByVal row As BoEqtCDSPositionHstRow)
                ' Rows.Remove takes the row out of the collection at once instead of marking it
                ' Deleted, so no pending delete is kept for a later database update.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that stands for this table in an XML schema: a sequence
                ' that allows an inline schema and then the data.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProEqtBo = New DsProEqtBo()
                ' Zero to unbounded elements from the XML Schema namespace, processed laxly, so an
                ' inline schema may appear or be left out.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Exactly one required element in the diffgram namespace, which carries the row
                ' data in DataSet diffgram form.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes for the DataSet's namespace and the table type name let a
                ' reader map the XML back to this typed table.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoEqtCDSPositionHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The whole DataSet schema is registered once and shared by every table that uses
                ' it, so an identical copy already in the set must not be added again.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when the set already holds schemas with the same target namespace is there
                ' any need to compare contents.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1 and then compared against
                        ' each existing schema written into s2.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 so it can be reused for each candidate
                            ' schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different length cannot be identical, so the byte
                            ' comparison is skipped; for example, 1200 bytes against 1180 goes
                            ' straight to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together one byte per step, and the loop
                                ' stops at the end of s1 or at the first pair of bytes that
                                ' differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the existing schema
                                ' is kept and the type is returned without adding anything.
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
                ' Reached when no schema with this namespace exists or none of them matched;
                ' xs.Add then registers the DataSet schema.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoEqtDivVoucherTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoEqtDivVoucherTrnRow)
            
            ''' <summary>
            ''' Cached column references that InitClass or InitVars fill in; the typed column
            ''' properties below return these fields directly.
            ''' </summary>
            Private columnqVoucherID As Global.System.Data.DataColumn
            
            Private columnqEvtDeclareID As Global.System.Data.DataColumn
            
            Private columnDividendNo As Global.System.Data.DataColumn
            
            Private columnWarrantNo As Global.System.Data.DataColumn
            
            Private columnTypeOfDiv As Global.System.Data.DataColumn
            
            Private columnForYearEnded As Global.System.Data.DataColumn
            
            Private columnPaymentDate As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before the columns are built. BeginInit and EndInit
                ' bracket InitClass so that initialization finishes in one step at EndInit.
                MyBase.New
                Me.TableName = "BoEqtDivVoucherTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' Copies table-level settings from an existing table but does not copy its columns
                ' or rows; the table passed in must belong to a DataSet, because its settings are
                ' compared with the DataSet's.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. If they match, the copy keeps inheriting from
                ' whatever DataSet it later joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names, so two separate CultureInfo objects for the
                ' same culture count as equal and nothing is copied.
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
                ' The base constructor rebuilds the schema from serialized data, and InitVars then
                ' reconnects the cached column fields to those columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Column accessors return the cached fields, so they give Nothing until InitClass or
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked Deleted that have not yet
                    ' been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoEqtDivVoucherTrnRow
                Get
                    ' Indexes Rows directly: an out-of-range index throws, and a row marked
                    ' Deleted is still returned.
                    Return CType(Me.Rows(index),BoEqtDivVoucherTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed versions of the DataTable row events; handlers receive a BoEqtDivVoucherTrnRow
            ''' and the DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtDivVoucherTrnRowChanging As BoEqtDivVoucherTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtDivVoucherTrnRowChanged As BoEqtDivVoucherTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtDivVoucherTrnRowDeleting As BoEqtDivVoucherTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoEqtDivVoucherTrnRowDeleted As BoEqtDivVoucherTrnRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoEqtDivVoucherTrnRow(ByVal row As BoEqtDivVoucherTrnRow)
                ' Rows.Add throws if the row already belongs to a table, or if its values break a
                ' constraint on this table.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
End Namespace
