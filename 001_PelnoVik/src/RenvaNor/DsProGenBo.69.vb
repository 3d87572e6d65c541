' Defines two strongly typed tables nested in the DsProGenBo DataSet. The position table exposes
' thirteen typed columns. InitClass builds those columns, and InitVars binds the column fields
' again by name after Clone. Its AddRow overload, indexer and typed events all depend on
' NewRowFromBuilder producing the typed row class. GetTypedTableSchema publishes an XML schema
' type for the table and registers the DataSet schema at most once per matching schema set. The
' second table builds its columns through BeginInit, InitClass and EndInit, can copy naming and
' culture settings from another table, and rebinds its fields after deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GetBloombergIntegrationPositionDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetBloombergIntegrationPositionRow)
            
            ''' <summary>
            ''' Returns the column object cached in the field that InitClass or InitVars sets.
            ''' Callers can use it for typed lookups instead of the display name "Portfolio Name",
            ''' which contains a space.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Portfolio_NameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPortfolio_Name
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnISIN
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecurityColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecurity
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SedolColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSedol
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CusipColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCusip
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Security_NameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecurity_Name
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PositionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPosition
                End Get
            End Property
            
            ''' <summary>
            ''' Weight is a String column even though its name suggests a number. InitClass caps it
            ''' at one character, so any longer value is rejected by the column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WeightColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWeight
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Market_PriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarket_Price
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Cost_PriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCost_Price
                End Get
            End Property
            
            ''' <summary>
            ''' The As of Date column holds a Date, so rows built through the typed AddRow overload
            ''' must supply a real date value, not text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property As_of_DateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAs_of_Date
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property New_ClassificationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNew_Classification
                End Get
            End Property
            
            ''' <summary>
            ''' This second portfolio-name column allows up to 67 characters, while the first allows
            ''' only 50, so the two are not interchangeable when values are copied between them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Portfolio_Name_2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPortfolio_Name_2
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designer property grids by Browsable(false). It only reports Rows.Count
            ''' and adds no filtering.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetBloombergIntegrationPositionRow
                Get
                    ' The cast always succeeds for rows of this table, because NewRowFromBuilder
                    ' creates every row as the typed class. An index outside 0 to Count - 1 makes
                    ' Rows(index) throw before the cast runs.
                    Return CType(Me.Rows(index),sp_GetBloombergIntegrationPositionRow)
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetBloombergIntegrationPositionRow(ByVal row As sp_GetBloombergIntegrationPositionRow)
                ' Expects a detached row, typically one from
                ' Newsp_GetBloombergIntegrationPositionRow. A row that already belongs to a table
                ' makes Rows.Add throw.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow goes through NewRowFromBuilder, so this cast to the typed row cannot
                ' fail.
                Dim rowsp_GetBloombergIntegrationPositionRow As sp_GetBloombergIntegrationPositionRow = CType(Me.NewRow,sp_GetBloombergIntegrationPositionRow)
                ' The array order must match the column order created in InitClass, because
                ' ItemArray assigns values by position. For example, Position lands at index 6 in
                ' the Decimal column and Market_Price at index 8 in the Double column; reordering
                ' either list silently shifts every later value.
                Dim columnValuesArray() As Object = New Object() {Portfolio_Name, ISIN, Security, Sedol, Cusip, Security_Name, Position, Weight, Market_Price, Cost_Price, As_of_Date, New_Classification, Portfolio_Name_2}
                rowsp_GetBloombergIntegrationPositionRow.ItemArray = columnValuesArray
                ' The row is added only after all values are set, so change events see it fully
                ' populated.
                Me.Rows.Add(rowsp_GetBloombergIntegrationPositionRow)
                Return rowsp_GetBloombergIntegrationPositionRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the schema into a new instance obtained from CreateInstance,
                ' which is why this cast to the typed table is valid.
                Dim cln As sp_GetBloombergIntegrationPositionDataTable = CType(MyBase.Clone,sp_GetBloombergIntegrationPositionDataTable)
                ' The clone's column fields are still unset after MyBase.Clone. InitVars looks
                ' them up by name in the clone's own Columns, so its accessors point at its own
                ' columns and not at the original's.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base DataTable calls this for Clone and Copy, so returning the typed class
                ' keeps copies typed.
                Return New sp_GetBloombergIntegrationPositionDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup uses the exact display name, spaces included, given in InitClass.
                ' Renaming a column in one method but not the other leaves that field Nothing,
                ' because a missing name yields Nothing from Columns.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order that ItemArray and the AddRow overload rely on.
                ' MappingType.Element writes each value as a child element in XML.
                Me.columnPortfolio_Name = New Global.System.Data.DataColumn("Portfolio Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPortfolio_Name)
                Me.columnISIN = New Global.System.Data.DataColumn("ISIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISIN)
                Me.columnSecurity = New Global.System.Data.DataColumn("Security", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecurity)
                Me.columnSedol = New Global.System.Data.DataColumn("Sedol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSedol)
                Me.columnCusip = New Global.System.Data.DataColumn("Cusip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCusip)
                Me.columnSecurity_Name = New Global.System.Data.DataColumn("Security Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecurity_Name)
                Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPosition)
                Me.columnWeight = New Global.System.Data.DataColumn("Weight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight)
                Me.columnMarket_Price = New Global.System.Data.DataColumn("Market Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarket_Price)
                Me.columnCost_Price = New Global.System.Data.DataColumn("Cost Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCost_Price)
                Me.columnAs_of_Date = New Global.System.Data.DataColumn("As of Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAs_of_Date)
                Me.columnNew_Classification = New Global.System.Data.DataColumn("New Classification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNew_Classification)
                Me.columnPortfolio_Name_2 = New Global.System.Data.DataColumn("Portfolio Name 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPortfolio_Name_2)
                ' Every column is marked ReadOnly, so once rows are in the table their values
                ' cannot be edited through the column indexers. MaxLength limits apply only to the
                ' String columns.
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
                ' A one-character limit, so any Weight string of length 2 or more is refused when
                ' assigned.
                Me.columnWeight.MaxLength = 1
                Me.columnMarket_Price.ReadOnly = true
                Me.columnCost_Price.ReadOnly = true
                Me.columnAs_of_Date.ReadOnly = true
                Me.columnNew_Classification.ReadOnly = true
                ' New Classification allows at most 16 characters, and Portfolio Name 2 allows at
                ' most 67 characters (set just below).
                Me.columnNew_Classification.MaxLength = 16
                Me.columnPortfolio_Name_2.ReadOnly = true
                Me.columnPortfolio_Name_2.MaxLength = 67
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetBloombergIntegrationPositionRow() As sp_GetBloombergIntegrationPositionRow
                ' Returns a detached typed row that carries the table's schema. It is not part of
                ' Rows until it is passed to Addsp_GetBloombergIntegrationPositionRow.
                Return CType(Me.NewRow,sp_GetBloombergIntegrationPositionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The DataTable row factory hook; this is what makes every row of this table the
                ' typed row class.
                Return New sp_GetBloombergIntegrationPositionRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row type to use when it creates typed row arrays.
                Return GetType(sp_GetBloombergIntegrationPositionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers on the plain RowChanged event fire before
                ' the typed event. Checking the event field first skips building the typed event
                ' arguments when no handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GetBloombergIntegrationPositionRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetBloombergIntegrationPositionRowChanged(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is applied; a handler that throws here stops the change
                ' from taking effect.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetBloombergIntegrationPositionRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetBloombergIntegrationPositionRowChanging(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this runs, the row is in the Deleted state, so a handler can only
                ' read its values through DataRowVersion.Original.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetBloombergIntegrationPositionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetBloombergIntegrationPositionRowDeleted(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetBloombergIntegrationPositionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetBloombergIntegrationPositionRowDeleting(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetBloombergIntegrationPositionRow(ByVal row As sp_GetBloombergIntegrationPositionRow)
                ' Rows.Remove detaches the row outright rather than marking it Deleted. No
                ' original values remain for a later update to act on.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type for this table: a sequence that allows any number of
                ' elements from the XML Schema namespace, followed by at least one diffgram
                ' element. The type also carries fixed attributes naming the DataSet namespace and
                ' this table type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is the XmlSchemaParticle value that stands for an unbounded
                ' maxOccurs.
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
                attribute2.FixedValue = "sp_GetBloombergIntegrationPositionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Avoids adding the DataSet schema twice. It serializes that schema to s1 and each
                ' schema already in xs for the same target namespace to s2, then compares the
                ' bytes.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is cleared and reused for each candidate schema rather than
                            ' allocating a new stream per iteration.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing byte by byte only happens when the serialized lengths
                            ' match, so schemas of different sizes are skipped cheaply.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' The byte loop reached the end of s1, so this candidate is taken
                                ' as already registered and the type is returned without adding
                                ' anything.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the target namespace or no candidate passed
                ' the comparison, so the DataSet schema is added here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetMstDistinctByFundStockMasterIDDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetMstDistinctByFundStockMasterIDRow)
            
            ''' <summary>
            ''' BeginInit and EndInit hold the table in initialization mode while InitClass adds its
            ''' columns. TableName is set first so the table carries its name from the start.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetMstDistinctByFundStockMasterID"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies naming and capacity from another table but not its columns or rows.
            ''' table.DataSet must not be Nothing, since its settings are read directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source differs from
                ' its own DataSet. Otherwise they are left to follow whatever DataSet this table
                ' joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, so two cultures with the same name count
                ' as equal.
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
                ' The base constructor restores the table from the serialized data. InitVars must
                ' run after it, because before that point there are no columns to look up.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached column field for qFundCode, by the same pattern as the
                    ' position table's column accessors.
                    Return Me.columnqFundCode
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
