' Defines a typed table nested in the DsProGenBo dataset that holds eight columns: four required
' string codes, a required decimal face value, and three double prices, the last of which is
' read-only. InitClass creates the columns and their constraints. InitVars points the typed column
' fields at columns found by name, which Clone needs so a copy uses its own columns.
' NewRowFromBuilder and GetRowType make every row the table creates a typed row, and the four
' row-event overrides call the base handler first and then raise a matching typed event.
' GetTypedTableSchema builds an XML schema type for the table and adds the dataset's schema to a
' schema set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_CheckInvalidTran_PriceThresHoldDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_CheckInvalidTran_PriceThresHoldRow)
            
            ''' <summary>
            ''' The cast succeeds because NewRowFromBuilder makes every row of this table a typed
            ''' row; an index outside 0 to Rows.Count - 1 throws from the Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_CheckInvalidTran_PriceThresHoldRow
                Get
                    Return CType(Me.Rows(index),sp_CheckInvalidTran_PriceThresHoldRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the OnRow overrides below, each after the base
            ''' DataTable handler has run.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckInvalidTran_PriceThresHoldRowChanging As sp_CheckInvalidTran_PriceThresHoldRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckInvalidTran_PriceThresHoldRowChanged As sp_CheckInvalidTran_PriceThresHoldRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckInvalidTran_PriceThresHoldRowDeleting As sp_CheckInvalidTran_PriceThresHoldRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CheckInvalidTran_PriceThresHoldRowDeleted As sp_CheckInvalidTran_PriceThresHoldRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_CheckInvalidTran_PriceThresHoldRow(ByVal row As sp_CheckInvalidTran_PriceThresHoldRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_CheckInvalidTran_PriceThresHoldRow( _
                        ByVal qFundCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal qTrnCode As String,  _
                        ByVal qProductType As String,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal TranPrice As Double,  _
                        ByVal Price As Double,  _
                        ByVal PriceMovement As Double) As sp_CheckInvalidTran_PriceThresHoldRow
                ' NewRow gives a detached row that is already typed, since the base table builds
                ' it through NewRowFromBuilder.
                Dim rowsp_CheckInvalidTran_PriceThresHoldRow As sp_CheckInvalidTran_PriceThresHoldRow = CType(Me.NewRow,sp_CheckInvalidTran_PriceThresHoldRow)
                ' The values are matched to columns by position, so this order must follow the
                ' Columns.Add order in InitClass; for example, the third value lands in qTrnCode.
                Dim columnValuesArray() As Object = New Object() {qFundCode, qStockCode, qTrnCode, qProductType, UnitFaceValue, TranPrice, Price, PriceMovement}
                ' Column limits are enforced when the values are set: qTrnCode allows at most 2
                ' characters, so "ABC" is rejected. A Nothing code is caught when the row is
                ' added, because those columns disallow DBNull.
                rowsp_CheckInvalidTran_PriceThresHoldRow.ItemArray = columnValuesArray
                ' Adding the row raises RowChanging and RowChanged with the Add action, so the
                ' typed Changing and Changed events fire here too.
                Me.Rows.Add(rowsp_CheckInvalidTran_PriceThresHoldRow)
                Return rowsp_CheckInvalidTran_PriceThresHoldRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into an instance made by CreateInstance. The
                ' copy's column fields are still unset, so InitVars must rebind them to the
                ' clone's own columns before it is used.
                Dim cln As sp_CheckInvalidTran_PriceThresHoldDataTable = CType(MyBase.Clone,sp_CheckInvalidTran_PriceThresHoldDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base table calls this whenever it needs a new empty instance of the same
                ' type, such as during Clone.
                Return New sp_CheckInvalidTran_PriceThresHoldDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each column is found by its name, so a renamed or missing column leaves its
                ' field as Nothing instead of raising an error here.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnTranPrice = MyBase.Columns("TranPrice")
                Me.columnPrice = MyBase.Columns("Price")
                Me.columnPriceMovement = MyBase.Columns("PriceMovement")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls fixes the column positions that ItemArray in
                ' Addsp_CheckInvalidTran_PriceThresHoldRow depends on.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnTranPrice = New Global.System.Data.DataColumn("TranPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                Me.columnPriceMovement = New Global.System.Data.DataColumn("PriceMovement", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceMovement)
                ' Every code column and UnitFaceValue and TranPrice reject DBNull, and the codes
                ' are limited to 15, 50, 2 and 3 characters. Price and PriceMovement accept
                ' DBNull.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnTranPrice.AllowDBNull = false
                ' With ReadOnly set, PriceMovement cannot be edited once its row is in the table.
                Me.columnPriceMovement.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_CheckInvalidTran_PriceThresHoldRow() As sp_CheckInvalidTran_PriceThresHoldRow
                ' The row returned here is detached: it only joins the table, and raises events,
                ' after it is passed to Addsp_CheckInvalidTran_PriceThresHoldRow.
                Return CType(Me.NewRow,sp_CheckInvalidTran_PriceThresHoldRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base table calls this for every row it builds, which is what keeps the casts
                ' in Item and the event overrides valid.
                Return New sp_CheckInvalidTran_PriceThresHoldRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the base table so it matches the rows made by
                ' NewRowFromBuilder.
                Return GetType(sp_CheckInvalidTran_PriceThresHoldRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first; the typed event then passes the same row, cast to
                ' the typed class, together with the original action.
                MyBase.OnRowChanged(e)
                RaiseEvent sp_CheckInvalidTran_PriceThresHoldRowChanged(Me, New sp_CheckInvalidTran_PriceThresHoldRowChangeEvent(CType(e.Row,sp_CheckInvalidTran_PriceThresHoldRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Handlers of the typed Changing event run after the base handler, before the
                ' change is committed to the row.
                MyBase.OnRowChanging(e)
                RaiseEvent sp_CheckInvalidTran_PriceThresHoldRowChanging(Me, New sp_CheckInvalidTran_PriceThresHoldRowChangeEvent(CType(e.Row,sp_CheckInvalidTran_PriceThresHoldRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row passed on has already been deleted, so handlers should not read its
                ' current values.
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_CheckInvalidTran_PriceThresHoldRowDeleted(Me, New sp_CheckInvalidTran_PriceThresHoldRowChangeEvent(CType(e.Row,sp_CheckInvalidTran_PriceThresHoldRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Handlers see the row before the deletion takes effect.
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_CheckInvalidTran_PriceThresHoldRowDeleting(Me, New sp_CheckInvalidTran_PriceThresHoldRowChangeEvent(CType(e.Row,sp_CheckInvalidTran_PriceThresHoldRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_CheckInvalidTran_PriceThresHoldRow(ByVal row As sp_CheckInvalidTran_PriceThresHoldRow)
                ' Rows.Remove takes the row out of the collection at once, unlike a delete that
                ' stays pending until changes are accepted, so no deleted-state row is left
                ' behind.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned complex type holds a sequence of two wildcard elements and two
                ' fixed attributes. The attributes record the dataset namespace and this table's
                ' type name.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' This dataset instance is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets this wildcard appear any number
                ' of times, including zero.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' This second wildcard keeps the default MaxOccurs of 1, so it must appear exactly
                ' once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_CheckInvalidTran_PriceThresHoldDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Anything added to xs is the dataset schema, not the type built above.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison is only needed when the set already holds schemas for the
                ' same target namespace. Otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1, and each existing schema
                        ' is serialized into s2 so the two can be compared.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each schema so bytes from an earlier, longer
                            ' schema cannot remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for schemas that cannot
                            ' be identical.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop reads one byte from each stream until it reaches the
                                ' end of s1 or finds a mismatch. For example, with two 100-byte
                                ' streams that differ at the 40th byte, it stops with s1.Position
                                ' at 40, not 100.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the type is
                                ' returned without adding a duplicate schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams even when the early Return inside
                        ' the loop is taken.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no stored schema is byte-identical. A schema with the same target
                ' namespace but different content does not prevent this Add.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
