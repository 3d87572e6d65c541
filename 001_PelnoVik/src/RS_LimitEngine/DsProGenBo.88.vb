' Defines strongly typed table classes nested in the DsProGenBo DataSet, each wrapping a DataTable
' with fixed, named columns and typed rows. A table builds its columns once through InitClass when
' constructed, and caches each DataColumn in a private field. InitVars rebinds those fields by
' column name whenever the column set instead comes from the base class, as after Clone or
' deserialization. Rows are created through NewRow and NewRowFromBuilder so every row is the typed
' row class, and the base row events are re-raised as typed events. A shared schema method lets
' XML serialization describe a table while registering the DataSet schema only once per schema
' set.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class sp_GetBloombergIntegrationPositionDataTable
            Inherits System.Data.TypedTableBase(Of sp_GetBloombergIntegrationPositionRow)
            
            ''' <summary>
            ''' Returns the cached column rather than looking it up by name on each call; it is only
            ''' valid after InitClass or InitVars has set the field, and is Nothing before that.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Portfolio_NameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPortfolio_Name
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINColumn() As System.Data.DataColumn
                Get
                    Return Me.columnISIN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecurityColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSecurity
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SedolColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSedol
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CusipColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCusip
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Security_NameColumn() As System.Data.DataColumn
                Get
                    ' The underlying column name contains a space ("Security Name"), so name-based
                    ' lookups elsewhere must use that exact spelling.
                    Return Me.columnSecurity_Name
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PositionColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPosition
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WeightColumn() As System.Data.DataColumn
                Get
                    ' Weight is a string column limited to one character by InitClass, not a
                    ' numeric value.
                    Return Me.columnWeight
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Market_PriceColumn() As System.Data.DataColumn
                Get
                    ' Market Price is typed Double while Cost Price is Decimal, so comparing or
                    ' subtracting them needs an explicit conversion.
                    Return Me.columnMarket_Price
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Cost_PriceColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCost_Price
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property As_of_DateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAs_of_Date
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property New_ClassificationColumn() As System.Data.DataColumn
                Get
                    Return Me.columnNew_Classification
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Portfolio_Name_2Column() As System.Data.DataColumn
                Get
                    ' The column "Portfolio Name 2" is a separate string column of up to 67
                    ' characters, distinct from "Portfolio Name".
                    Return Me.columnPortfolio_Name_2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also counts rows marked Deleted whose deletion has not yet been
                    ' accepted. Browsable(false) hides the property from design-time property
                    ' grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetBloombergIntegrationPositionRow
                Get
                    ' The cast always succeeds because NewRowFromBuilder makes every row of this
                    ' table the typed row class; an index outside 0 to Count - 1 throws from Rows.
                    Return CType(Me.Rows(index),sp_GetBloombergIntegrationPositionRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed events are raised from the OnRow overrides below, after the base DataTable
            ''' has raised its own untyped event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetBloombergIntegrationPositionRowChanging As sp_GetBloombergIntegrationPositionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetBloombergIntegrationPositionRowChanged As sp_GetBloombergIntegrationPositionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetBloombergIntegrationPositionRowDeleting As sp_GetBloombergIntegrationPositionRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetBloombergIntegrationPositionRowDeleted As sp_GetBloombergIntegrationPositionRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetBloombergIntegrationPositionRow(ByVal row As sp_GetBloombergIntegrationPositionRow)
                ' The row must come from this table's NewRow; adding a row that belongs to another
                ' table, or one already in this table, throws an ArgumentException.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetBloombergIntegrationPositionRow( _
                        ByVal Portfolio_Name As String,  _
                        ByVal ISIN As String,  _
                        ByVal Security As String,  _
                        ByVal Sedol As String,  _
                        ByVal Cusip As String,  _
                        ByVal Security_Name As String,  _
                        ByVal Position As Decimal,  _
                        ByVal Weight As String,  _
                        ByVal Market_Price As Double,  _
                        ByVal Cost_Price As Decimal,  _
                        ByVal As_of_Date As Date,  _
                        ByVal New_Classification As String,  _
                        ByVal Portfolio_Name_2 As String) As sp_GetBloombergIntegrationPositionRow
                ' Creates a detached typed row with this table's schema; it does not belong to
                ' Rows until the Add call further down.
                Dim rowsp_GetBloombergIntegrationPositionRow As sp_GetBloombergIntegrationPositionRow = CType(Me.NewRow,sp_GetBloombergIntegrationPositionRow)
                ' Values are matched to columns purely by position, so this order must match the
                ' order in which InitClass adds the columns. For example, the seventh argument,
                ' Position, lands in the seventh column, the Decimal "Position" column.
                Dim columnValuesArray() As Object = New Object() {Portfolio_Name, ISIN, Security, Sedol, Cusip, Security_Name, Position, Weight, Market_Price, Cost_Price, As_of_Date, New_Classification, Portfolio_Name_2}
                ' Assignment checks each value against its column, so a Weight string longer than
                ' one character or a New_Classification longer than 16 throws an ArgumentException
                ' here, before the row is added.
                rowsp_GetBloombergIntegrationPositionRow.ItemArray = columnValuesArray
                ' Adding the row raises the changing and changed events with an Add action; once
                ' it is added, every column is read-only, so later edits through the row throw.
                Me.Rows.Add(rowsp_GetBloombergIntegrationPositionRow)
                Return rowsp_GetBloombergIntegrationPositionRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the column set into a new instance made by CreateInstance,
                ' but the instance's cached column fields do not point at those copied columns.
                Dim cln As sp_GetBloombergIntegrationPositionDataTable = CType(MyBase.Clone,sp_GetBloombergIntegrationPositionDataTable)
                ' Rebinds the cached fields to the clone's own columns by name, so column
                ' accessors and typed rows on the clone refer to the clone rather than to stale
                ' column objects.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base class calls this whenever it needs a new empty table of the same kind,
                ' such as in Clone, so clones keep the typed class.
                Return New sp_GetBloombergIntegrationPositionDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks up columns that already exist; the string indexer returns Nothing for an
                ' unknown name, so each name here must match the name given in InitClass exactly,
                ' spaces included.
                Me.columnPortfolio_Name = MyBase.Columns("Portfolio Name")
                Me.columnISIN = MyBase.Columns("ISIN")
                Me.columnSecurity = MyBase.Columns("Security")
                Me.columnSedol = MyBase.Columns("Sedol")
                Me.columnCusip = MyBase.Columns("Cusip")
                Me.columnSecurity_Name = MyBase.Columns("Security Name")
                Me.columnPosition = MyBase.Columns("Position")
                Me.columnWeight = MyBase.Columns("Weight")
                Me.columnMarket_Price = MyBase.Columns("Market Price")
                Me.columnCost_Price = MyBase.Columns("Cost Price")
                Me.columnAs_of_Date = MyBase.Columns("As of Date")
                Me.columnNew_Classification = MyBase.Columns("New Classification")
                Me.columnPortfolio_Name_2 = MyBase.Columns("Portfolio Name 2")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Column order set here fixes the positions used by ItemArray in the Add function
                ' and by any code that reads values by index. Element mapping writes each value as
                ' a child XML element, and the Nothing expression makes the column a stored value
                ' rather than a computed one.
                Me.columnPortfolio_Name = New System.Data.DataColumn("Portfolio Name", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPortfolio_Name)
                Me.columnISIN = New System.Data.DataColumn("ISIN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISIN)
                Me.columnSecurity = New System.Data.DataColumn("Security", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecurity)
                Me.columnSedol = New System.Data.DataColumn("Sedol", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSedol)
                Me.columnCusip = New System.Data.DataColumn("Cusip", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCusip)
                Me.columnSecurity_Name = New System.Data.DataColumn("Security Name", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecurity_Name)
                ' Position is stored as Decimal, so fractional quantities keep their exact decimal
                ' digits.
                Me.columnPosition = New System.Data.DataColumn("Position", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPosition)
                Me.columnWeight = New System.Data.DataColumn("Weight", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight)
                Me.columnMarket_Price = New System.Data.DataColumn("Market Price", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarket_Price)
                Me.columnCost_Price = New System.Data.DataColumn("Cost Price", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCost_Price)
                Me.columnAs_of_Date = New System.Data.DataColumn("As of Date", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAs_of_Date)
                Me.columnNew_Classification = New System.Data.DataColumn("New Classification", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNew_Classification)
                Me.columnPortfolio_Name_2 = New System.Data.DataColumn("Portfolio Name 2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPortfolio_Name_2)
                ' Every column is marked read-only, so existing rows can be filled and read but
                ' not edited.
                Me.columnPortfolio_Name.ReadOnly = true
                Me.columnPortfolio_Name.MaxLength = 50
                Me.columnISIN.ReadOnly = true
                Me.columnISIN.MaxLength = 50
                Me.columnSecurity.ReadOnly = true
                Me.columnSecurity.MaxLength = 50
                Me.columnSedol.ReadOnly = true
                Me.columnSedol.MaxLength = 50
                Me.columnCusip.ReadOnly = true
                Me.columnCusip.MaxLength = 50
                Me.columnSecurity_Name.ReadOnly = true
                Me.columnSecurity_Name.MaxLength = 50
                Me.columnPosition.ReadOnly = true
                Me.columnWeight.ReadOnly = true
                ' A one-character limit: assigning "AB" to Weight throws, while "A" is accepted.
                Me.columnWeight.MaxLength = 1
                Me.columnMarket_Price.ReadOnly = true
                Me.columnCost_Price.ReadOnly = true
                Me.columnAs_of_Date.ReadOnly = true
                Me.columnNew_Classification.ReadOnly = true
                ' MaxLength applies only to string columns, which is why the numeric and date
                ' columns get no limit.
                Me.columnNew_Classification.MaxLength = 16
                Me.columnPortfolio_Name_2.ReadOnly = true
                Me.columnPortfolio_Name_2.MaxLength = 67
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetBloombergIntegrationPositionRow() As sp_GetBloombergIntegrationPositionRow
                ' Returns a detached row that has the table's schema but is not counted in Rows
                ' until it is passed to the Add method.
                Return CType(Me.NewRow,sp_GetBloombergIntegrationPositionRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' The base NewRow calls this, which is what makes every row of this table the
                ' typed row class that the Item cast relies on.
                Return New sp_GetBloombergIntegrationPositionRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table the element type to use when it builds row arrays for this
                ' table.
                Return GetType(sp_GetBloombergIntegrationPositionRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so subscribers to the untyped RowChanged event see
                ' the change before subscribers to the typed event.
                MyBase.OnRowChanged(e)
                ' e.Action carries the kind of change, such as Add or Change, and is passed
                ' through unchanged into the typed event argument.
                RaiseEvent sp_GetBloombergIntegrationPositionRowChanged(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' The changing event fires before the change is committed, so a handler can still
                ' throw to stop it.
                RaiseEvent sp_GetBloombergIntegrationPositionRowChanging(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' By the time this fires, the row's state is Deleted, so reading its current
                ' values from a handler throws.
                RaiseEvent sp_GetBloombergIntegrationPositionRowDeleted(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Fires while the row can still be read, before it is marked Deleted.
                RaiseEvent sp_GetBloombergIntegrationPositionRowDeleting(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetBloombergIntegrationPositionRow(ByVal row As sp_GetBloombergIntegrationPositionRow)
                ' Rows.Remove deletes the row and accepts that deletion at once, so no Deleted row
                ' remains to be sent to a data source later.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type that describes this table to the serializer and makes
                ' sure the DataSet's own schema is present in xs.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard admits zero or more elements from the XML Schema namespace,
                ' which lets inline schema content appear.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' where DataSet row data and change state are written.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attributes tie the type to the DataSet's namespace and name the table
                ' class, so a reader can map the XML back to this table.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetBloombergIntegrationPositionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Produces the full DataSet schema that is either found already in xs or added to
                ' it at the end.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas registered under the same target namespace can be duplicates, so
                ' the byte comparison runs only in that case.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes the candidate once; each schema already in xs is then written
                        ' to s2 in turn and compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncates s2 so each iteration compares against only the current
                            ' schema's bytes, not bytes left over from the previous one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte length cannot be identical, so the
                            ' byte-by-byte comparison is skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams while their bytes are equal; the loop
                                ' stops at the first differing byte or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered and adding it again is avoided. For
                                ' example, with two 500-byte schemas, all 500 reads must match for
                                ' this branch to return.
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
                ' Reached when xs has no schema under that namespace or none of those schemas
                ' match byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetMstDistinctByFundStockMasterIDDataTable
            Inherits System.Data.TypedTableBase(Of sp_GetMstDistinctByFundStockMasterIDRow)
            
            ''' <summary>
            ''' Cached column references, each assigned by InitClass on normal construction or by
            ''' InitVars after the base class has built the columns.
            ''' </summary>
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnqStockCode As System.Data.DataColumn
            
            Private columnqMasterID As System.Data.DataColumn
            
            Private columnParcelID As System.Data.DataColumn
            
            Private columnMaturityDate As System.Data.DataColumn
            
            Private columnPurchaseYTM As System.Data.DataColumn
            
            Private columnqInvType As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before the columns are built, so the table is already
                ' named when its columns are attached.
                MyBase.New
                Me.TableName = "sp_GetMstDistinctByFundStockMasterID"
                ' BeginInit and EndInit bracket the column setup so that any work the table defers
                ' during initialization runs once, at EndInit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                ' Copies table-level settings from an existing table without creating any columns,
                ' since InitClass is not called here.
                MyBase.New
                Me.TableName = table.TableName
                ' Copies CaseSensitive only when it differs from the source's DataSet, so
                ' otherwise the value is inherited from whichever DataSet this table joins. The
                ' source table must belong to a DataSet, or table.DataSet is Nothing and this line
                ' throws.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, for example "en-US" against "fr-FR", and
                ' are copied only when they differ from the DataSet's.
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
                ' The base constructor restores the columns and rows from the serialized data, so
                ' the cached column fields must be rebound afterward.
                MyBase.New(info, context)
                ' Without this call every column accessor on a deserialized table would return
                ' Nothing.
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    ' Valid only after InitClass or InitVars has run; it returns Nothing before
                    ' that.
                    Return Me.columnqFundCode
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
