' Defines a typed DataTable nested in the DsProGenBo data set, holding rows of fund code, stock
' code, transaction code, product type, unit face value, transaction price, price and price
' movement. InitClass creates the eight columns in a fixed order with their null and length rules,
' and InitVars binds the table's column fields to them; Clone repeats that binding for copies.
' Rows are built through NewRowFromBuilder, so every row in Rows is the typed row class, which the
' indexer and the four row events cast to. GetTypedTableSchema describes the table for XML
' serialization and registers the data set's schema in the caller's schema set.
Option Strict Off
Option Explicit On

Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_CheckInvalidTran_PriceThresHoldDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_CheckInvalidTran_PriceThresHoldRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_CheckInvalidTran_PriceThresHoldRow
                Get
                    ' The cast holds because NewRowFromBuilder makes every row this table creates
                    ' the typed row class. An index outside 0 to Rows.Count - 1 throws from the
                    ' row collection.
                    Return CType(Me.Rows(index),sp_CheckInvalidTran_PriceThresHoldRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events below are raised by the OnRow overrides after the base
            ''' DataTable event for the same change, so untyped handlers on the base events run
            ''' first.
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
                ' Adding a row that already belongs to a table, this one or another, makes
                ' Rows.Add throw.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_CheckInvalidTran_PriceThresHoldRow(ByVal qFundCode As String, ByVal qStockCode As String, ByVal qTrnCode As String, ByVal qProductType As String, ByVal UnitFaceValue As Decimal, ByVal TranPrice As Double, ByVal Price As Double, ByVal PriceMovement As Double) As sp_CheckInvalidTran_PriceThresHoldRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row cannot fail.
                Dim rowsp_CheckInvalidTran_PriceThresHoldRow As sp_CheckInvalidTran_PriceThresHoldRow = CType(Me.NewRow,sp_CheckInvalidTran_PriceThresHoldRow)
                ' The array order must match the column order set in InitClass. For example,
                ' ("F1", "S1", "AB", "EQ", 100D, 10.5, 10.0, 0.05) puts "AB" in qTrnCode and 0.05
                ' in PriceMovement. A qTrnCode of "ABC" breaks its two-character limit, and a
                ' Nothing for any of the first four codes breaks their non-null rule.
                Dim columnValuesArray() As Object = New Object() {qFundCode, qStockCode, qTrnCode, qProductType, UnitFaceValue, TranPrice, Price, PriceMovement}
                rowsp_CheckInvalidTran_PriceThresHoldRow.ItemArray = columnValuesArray
                ' The row is filled while still detached and only then added, so the non-null
                ' checks on the code, face value and transaction price columns apply to the full
                ' set of values at once.
                Me.Rows.Add(rowsp_CheckInvalidTran_PriceThresHoldRow)
                Return rowsp_CheckInvalidTran_PriceThresHoldRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates the copy through CreateInstance and copies the column
                ' schema but not the rows.
                Dim cln As sp_CheckInvalidTran_PriceThresHoldDataTable = CType(MyBase.Clone,sp_CheckInvalidTran_PriceThresHoldDataTable)
                ' Without this call the copy's column fields would not point at the copy's own
                ' columns, and the typed row accessors on it would read the wrong table.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning this exact type lets the base Clone and other copies of the table
                ' produce a typed table instead of a plain DataTable.
                Return New sp_CheckInvalidTran_PriceThresHoldDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each field is looked up by column name. A column name that is absent leaves its
                ' field Nothing rather than throwing, so renaming a column in InitClass needs the
                ' same name here.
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
                ' Columns are added in this order, which fixes the ItemArray positions used by the
                ' value-taking Add overload: qFundCode at 0 through PriceMovement at 7.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                ' UnitFaceValue is Decimal while the three price columns are Double, matching the
                ' parameter types of the Add overload.
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnTranPrice = New Global.System.Data.DataColumn("TranPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                Me.columnPriceMovement = New Global.System.Data.DataColumn("PriceMovement", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceMovement)
                ' The four code columns, UnitFaceValue and TranPrice reject DBNull. Price and
                ' PriceMovement have no such rule, so they may be left null.
                Me.columnqFundCode.AllowDBNull = false
                ' MaxLength limits the four string columns to 15, 50, 2 and 3 characters in turn.
                ' A longer value is rejected when it is set on the row.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnTranPrice.AllowDBNull = false
                ' PriceMovement is read-only, so its value can be set while a row is being built
                ' but not edited once the row belongs to the table.
                Me.columnPriceMovement.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_CheckInvalidTran_PriceThresHoldRow() As sp_CheckInvalidTran_PriceThresHoldRow
                ' Returns a detached row with this table's schema. It joins the table only when
                ' passed to Addsp_CheckInvalidTran_PriceThresHoldRow.
                Return CType(Me.NewRow,sp_CheckInvalidTran_PriceThresHoldRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base table calls this whenever it needs a new row, which is what makes every
                ' row here the typed class.
                Return New sp_CheckInvalidTran_PriceThresHoldRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row type to use when it creates row arrays, so those
                ' arrays hold the typed class.
                Return GetType(sp_CheckInvalidTran_PriceThresHoldRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' e.Action carries the kind of change (add, change, commit and so on) into the
                ' typed event argument.
                RaiseEvent sp_CheckInvalidTran_PriceThresHoldRowChanged(Me, New sp_CheckInvalidTran_PriceThresHoldRowChangeEvent(CType(e.Row,sp_CheckInvalidTran_PriceThresHoldRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent sp_CheckInvalidTran_PriceThresHoldRowChanging(Me, New sp_CheckInvalidTran_PriceThresHoldRowChangeEvent(CType(e.Row,sp_CheckInvalidTran_PriceThresHoldRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_CheckInvalidTran_PriceThresHoldRowDeleted(Me, New sp_CheckInvalidTran_PriceThresHoldRowChangeEvent(CType(e.Row,sp_CheckInvalidTran_PriceThresHoldRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Raised before the row is deleted, so a handler still sees the row's current
                ' values.
                RaiseEvent sp_CheckInvalidTran_PriceThresHoldRowDeleting(Me, New sp_CheckInvalidTran_PriceThresHoldRowChangeEvent(CType(e.Row,sp_CheckInvalidTran_PriceThresHoldRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_CheckInvalidTran_PriceThresHoldRow(ByVal row As sp_CheckInvalidTran_PriceThresHoldRow)
                ' The row leaves the collection at once instead of staying behind marked Deleted,
                ' so a later update sees no deletion for it.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds a complex type whose content is any number of XML Schema elements
                ' followed by one diffgram element, both processed laxly. Two fixed attributes
                ' name the data set namespace and this table's type name.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh data set supplies both the namespace value and the schema that must be
                ' present in xs.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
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
                ' The schema is added to xs at most once per matching copy: if xs already holds a
                ' schema under the same target namespace that compares equal below, the type is
                ' returned without adding.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Both schemas are serialized to memory streams and compared byte by byte. s1
                    ' holds the data set schema once; s2 is refilled for each candidate.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 so the previous candidate's bytes do not
                            ' remain ahead of the new ones.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length are skipped without reading. A 500-byte
                            ' s1 against a 480-byte s2 moves straight to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both positions advance together. The loop ends at the end of s1
                                ' or just after the first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. For example, with two
                                ' 500-byte streams that differ at byte 120, s1 stops at position
                                ' 121, and the next schema is tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return of a match.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the target namespace or none of them compared
                ' equal, so the data set schema is registered before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
