' Defines two strongly typed DataTable classes nested in a DataSet. The first holds position
' records keyed by account, fund and stock code, with cumulative units and entry date and user;
' the second is a lookup table. New rows come from NewRow, which goes through NewRowFromBuilder to
' produce the typed row. Columns are created once in InitClass and rebound by name in InitVars
' after cloning or deserialization. Base row events are re-raised as typed events, and
' GetTypedTableSchema describes a table on its own for XML serialization while adding the DataSet
' schema to the caller's set.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
Partial Public Class DsProEqtBo
    Inherits DataSet
    
    Partial Public Class BoEqtCDSPositionMstDataTable
        Inherits TypedTableBase(Of BoEqtCDSPositionMstRow)
        
        ''' <summary>
        ''' Typed counterparts of the base row events. The overrides below raise them only when a
        ''' handler is attached, and pass the row already cast to the position row type.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoEqtCDSPositionMstRowChanged As BoEqtCDSPositionMstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoEqtCDSPositionMstRowDeleting As BoEqtCDSPositionMstRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoEqtCDSPositionMstRowDeleted As BoEqtCDSPositionMstRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoEqtCDSPositionMstRow(ByVal row As BoEqtCDSPositionMstRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoEqtCDSPositionMstRow(ByVal qCDSAcc As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal CummUnits As Decimal, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoEqtCDSPositionMstRow
            Dim rowBoEqtCDSPositionMstRow As BoEqtCDSPositionMstRow = CType(Me.NewRow,BoEqtCDSPositionMstRow)
            Dim columnValuesArray() As Object = New Object() {qCDSAcc, qFundCode, qStockCode, CummUnits, KeyInDate, KeyInBy}
            ' ItemArray converts each value to its column type and checks string lengths, so an
            ' account code longer than 19 characters fails here, before the row reaches the table.
            rowBoEqtCDSPositionMstRow.ItemArray = columnValuesArray
            ' The row belongs to the table only after this call; a constraint failure propagates
            ' to the caller and nothing is added.
            Me.Rows.Add(rowBoEqtCDSPositionMstRow)
            Return rowBoEqtCDSPositionMstRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqCDSAccqFundCodeqStockCode(ByVal qCDSAcc As String, ByVal qFundCode As String, ByVal qStockCode As String) As BoEqtCDSPositionMstRow
            Return CType(Me.Rows.Find(New Object() {qCDSAcc, qFundCode, qStockCode}),BoEqtCDSPositionMstRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema through CreateInstance but leaves the typed column
            ' fields of the copy unset. InitVars rebinds them by name; without it, the clone's
            ' column fields would be Nothing.
            Dim cln As BoEqtCDSPositionMstDataTable = CType(MyBase.Clone,BoEqtCDSPositionMstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Used by the base Clone and Copy so that they produce this typed class instead of a
            ' plain DataTable.
            Return New BoEqtCDSPositionMstDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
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
            ' Columns are added in the order that the positional ItemArray in
            ' AddBoEqtCDSPositionMstRow relies on.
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
            ' The final True makes this unique constraint the table's primary key. Rows.Find needs
            ' that key, and the constraint also rejects a second row with the same account, fund
            ' and stock codes.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqCDSAcc, Me.columnqFundCode, Me.columnqStockCode}, true))
            ' Every column rejects DBNull and none has a default value. A row from
            ' NewBoEqtCDSPositionMstRow must therefore have all six fields set before it is added,
            ' or the add throws. The string limits are 19 for the account, 15 for the fund, 50 for
            ' the stock and 20 for the entry user.
            Me.columnqCDSAcc.AllowDBNull = false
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
        Public Function NewBoEqtCDSPositionMstRow() As BoEqtCDSPositionMstRow
            ' The cast holds because NewRowFromBuilder below makes the base NewRow create the
            ' typed row.
            Return CType(Me.NewRow,BoEqtCDSPositionMstRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow calls this, which is what makes the table's rows instances of
            ' BoEqtCDSPositionMstRow.
            Return New BoEqtCDSPositionMstRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type to use, for example when it builds arrays of
            ' rows.
            Return GetType(BoEqtCDSPositionMstRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged listeners see the change before the
            ' typed event fires.
            MyBase.OnRowChanged(e)
            ' The hidden Event-suffixed field holds the subscribers. Checking it avoids building
            ' the typed event arguments when nobody listens.
            If (Not (Me.BoEqtCDSPositionMstRowChangedEvent) Is Nothing) Then
                RaiseEvent BoEqtCDSPositionMstRowChanged(Me, New BoEqtCDSPositionMstRowChangeEvent(CType(e.Row,BoEqtCDSPositionMstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Runs before the change is committed, so a handler that throws here stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.BoEqtCDSPositionMstRowChangingEvent) Is Nothing) Then
                RaiseEvent BoEqtCDSPositionMstRowChanging(Me, New BoEqtCDSPositionMstRowChangeEvent(CType(e.Row,BoEqtCDSPositionMstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Once the row is deleted, its current values can no longer be read; a handler must
            ' ask for the original version instead.
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoEqtCDSPositionMstRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoEqtCDSPositionMstRowDeleted(Me, New BoEqtCDSPositionMstRowChangeEvent(CType(e.Row,BoEqtCDSPositionMstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Runs before the deletion takes effect, so the row's values are still readable here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoEqtCDSPositionMstRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoEqtCDSPositionMstRowDeleting(Me, New BoEqtCDSPositionMstRowChangeEvent(CType(e.Row,BoEqtCDSPositionMstRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoEqtCDSPositionMstRow(ByVal row As BoEqtCDSPositionMstRow)
            ' Rows.Remove takes the row out of the table entirely instead of marking it deleted,
            ' so no pending deletion is left for a later update of a data source.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet is made only to read its namespace and its serializable schema.
            Dim ds As DsProEqtBo = New DsProEqtBo()
            Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoEqtCDSPositionMstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The set may already hold schemas with the same target namespace, for instance one
            ' added for another table. Each one is written to a stream and compared byte for byte
            ' with this DataSet's schema; an identical one means nothing needs adding, and the
            ' type is returned early.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim schema As Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                        ' Emptying s2 for each candidate keeps bytes from an earlier, longer
                        ' schema out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot be identical, so the byte scan is
                        ' skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first differing byte or at the end of s1. Two
                            ' 500-byte streams that differ at index 120 leave Position at 121, not
                            ' 500, so they do not match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on the early return as well as on the normal path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found or the namespace was absent from the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pBoEqtEvtDeclareTrnLookUpDataTable
        Inherits TypedTableBase(Of pBoEqtEvtDeclareTrnLookUpRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Makes an empty lookup table. BeginInit and EndInit bracket InitClass so that the
            ' setup runs as one initialization step.
            MyBase.New
            Me.TableName = "pBoEqtEvtDeclareTrnLookUp"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the table from serialized data, and InitVars then
            ' points the typed column fields at the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same as Rows.Count; the Browsable attribute hides the property from design-time
                ' property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pBoEqtEvtDeclareTrnLookUpRow
            Get
                ' Valid indexes run from 0 to Count - 1; any other index throws from Rows.
                Return CType(Me.Rows(index),pBoEqtEvtDeclareTrnLookUpRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events for the lookup table, following the same pattern as the position
        ''' table's events.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoEqtEvtDeclareTrnLookUpRowChanging As pBoEqtEvtDeclareTrnLookUpRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoEqtEvtDeclareTrnLookUpRowChanged As pBoEqtEvtDeclareTrnLookUpRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pBoEqtEvtDeclareTrnLookUpRowDeleting As pBoEqtEvtDeclareTrnLookUpRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
