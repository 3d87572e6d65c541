' Defines part of a typed ADO.NET DataSet: a strongly typed table of position rows (portfolio,
' security identifiers, position, weight, prices, as-of date and classification) and the start of
' a second typed table exposing a fund code column. InitClass creates and constrains the columns,
' and InitVars rebinds the cached column fields by name after cloning or deserialization so the
' typed accessors keep pointing at the table's live columns. NewRow goes through
' NewRowFromBuilder, so every row in the table is the typed row class, and the base DataTable row
' events are raised again as typed events. GetTypedTableSchema builds the XML schema type used for
' serialization and adds the dataset schema to the caller's schema set unless a byte-compared
' match is already there.
Option Strict Off
Option Explicit On

Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetBloombergIntegrationPositionDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetBloombergIntegrationPositionRow)
        
        ''' <summary>
        ''' Returns the cached column object for "Portfolio Name". It points at the column the table
        ''' really holds only after InitClass or InitVars has assigned it, so a clone or
        ''' deserialized copy depends on InitVars having run.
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
        ''' The Weight column is typed as String with a MaxLength of 1 (set in InitClass), so any
        ''' value stored through it is limited to one character.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight
            End Get
        End Property
        
        ''' <summary>
        ''' Market Price is the only Double column; Position and Cost Price are Decimal. Code that
        ''' combines these values has to convert between the two types.
        ''' </summary>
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
        ''' Portfolio Name 2 is a separate column from Portfolio Name, with its own MaxLength of 67
        ''' rather than 50.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Portfolio_Name_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortfolio_Name_2
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides this property from designers and property grids. The value is
        ''' Rows.Count, which also counts rows that are marked Deleted but not yet accepted.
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
        ''' The index is zero-based; an out-of-range index throws from the Rows collection. The cast
        ''' succeeds because NewRowFromBuilder makes every row of this table the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetBloombergIntegrationPositionRow
            Get
                Return CType(Me.Rows(index),sp_GetBloombergIntegrationPositionRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Attaches a row that already exists. The row should come from
        ''' Newsp_GetBloombergIntegrationPositionRow on this table, because DataRowCollection.Add
        ''' rejects a row that belongs to another table or is already in one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_GetBloombergIntegrationPositionRow(ByVal row As sp_GetBloombergIntegrationPositionRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in a single call, then returns it so the caller can keep a
        ''' reference to the attached row.
        ''' </summary>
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
            Dim rowsp_GetBloombergIntegrationPositionRow As sp_GetBloombergIntegrationPositionRow = CType(Me.NewRow,sp_GetBloombergIntegrationPositionRow)
            ' The array order must match the order in which InitClass adds the columns: Portfolio
            ' Name is first and Portfolio Name 2 is the thirteenth. Reordering either place
            ' silently puts values into the wrong columns, or fails when the types do not match.
            Dim columnValuesArray() As Object = New Object() {Portfolio_Name, ISIN, Security, Sedol, Cusip, Security_Name, Position, Weight, Market_Price, Cost_Price, As_of_Date, New_Classification, Portfolio_Name_2}
            ' Values are assigned while the row is still detached. All the columns are ReadOnly,
            ' and ReadOnly only blocks changes to rows that are already in the table. A string
            ' longer than its column's MaxLength is rejected here, for example a Weight of "AB",
            ' which has 2 characters against a limit of 1.
            rowsp_GetBloombergIntegrationPositionRow.ItemArray = columnValuesArray
            ' The row joins the table only after it is fully populated, so RowChanging and
            ' RowChanged fire once with the final values.
            Me.Rows.Add(rowsp_GetBloombergIntegrationPositionRow)
            Return rowsp_GetBloombergIntegrationPositionRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the structure into an instance made by CreateInstance. InitVars
        ''' then points the clone's cached column fields at the clone's own columns, so they do not
        ''' stay bound to this table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sp_GetBloombergIntegrationPositionDataTable = CType(MyBase.Clone,sp_GetBloombergIntegrationPositionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy call this method, so copies come back as this typed class rather
        ''' than as a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_GetBloombergIntegrationPositionDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by its display name, spaces included. The names must match those
        ''' used in InitClass exactly; a name lookup that finds no column returns Nothing, so that
        ''' typed accessor would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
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
        
        ''' <summary>
        ''' The order of the Columns.Add calls fixes the ItemArray order that
        ''' Addsp_GetBloombergIntegrationPositionRow relies on. Every column is later marked
        ''' ReadOnly, and only the String columns get a MaxLength.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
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
            ' The constraints are applied after all the columns are registered. ReadOnly on every
            ' column means values can only be set on detached rows, before they are added.
            Me.columnPortfolio_Name.ReadOnly = true
            ' The identifier and name columns (Portfolio Name, ISIN, Security, Sedol, Cusip and
            ' Security Name) share a limit of 50 characters.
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
            ' Position, Market Price, Cost Price and As of Date get no MaxLength, because it
            ' applies only to String columns.
            Me.columnWeight.ReadOnly = true
            Me.columnWeight.MaxLength = 1
            Me.columnMarket_Price.ReadOnly = true
            Me.columnCost_Price.ReadOnly = true
            Me.columnAs_of_Date.ReadOnly = true
            Me.columnNew_Classification.ReadOnly = true
            ' New Classification is limited to 16 characters, so a longer value is rejected when
            ' it is assigned to a detached row.
            Me.columnNew_Classification.MaxLength = 16
            Me.columnPortfolio_Name_2.ReadOnly = true
            Me.columnPortfolio_Name_2.MaxLength = 67
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with the table's schema. Set its values before adding it
        ''' with Addsp_GetBloombergIntegrationPositionRow, because the ReadOnly columns refuse
        ''' changes once the row is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_GetBloombergIntegrationPositionRow() As sp_GetBloombergIntegrationPositionRow
            Return CType(Me.NewRow,sp_GetBloombergIntegrationPositionRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this method with the builder. Returning the typed row class here
        ''' is what makes the CType casts elsewhere in the table succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_GetBloombergIntegrationPositionRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row type it holds, so that operations creating rows
        ''' internally use the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_GetBloombergIntegrationPositionRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so handlers attached to the plain RowChanged event fire
        ''' before the typed event. The typed event is raised only when at least one handler is
        ''' attached, and e.Action is passed through unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_GetBloombergIntegrationPositionRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_GetBloombergIntegrationPositionRowChanged(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the change is committed. An exception thrown by a handler propagates out of
        ''' the change and stops it from being applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_GetBloombergIntegrationPositionRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_GetBloombergIntegrationPositionRowChanging(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after a row is marked Deleted. The typed row is still passed, but reading its
        ''' current values at this point throws, because deleted rows keep only original values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_GetBloombergIntegrationPositionRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_GetBloombergIntegrationPositionRowDeleted(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the row is marked Deleted, while its current values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_GetBloombergIntegrationPositionRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_GetBloombergIntegrationPositionRowDeleting(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove drops the row from the table outright instead of marking it Deleted, so no
        ''' deleted row is left behind for a later update to process.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_GetBloombergIntegrationPositionRow(ByVal row As sp_GetBloombergIntegrationPositionRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the complex type that XML serialization uses for this table. The type has a
        ''' sequence that allows any number of XML Schema elements followed by one required diffgram
        ''' element. It also has two fixed attributes, which carry the dataset namespace and this
        ''' table's type name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is created only so its namespace and serializable schema
            ' can be read. No data from it is used.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is the value System.Xml.Schema uses for an unbounded maxOccurs.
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
            ' The dataset schema goes into the caller's set only once, so that several typed
            ' tables of the same dataset do not each add a copy.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison is needed only when the set already has schemas with the same target
            ' namespace; otherwise the code falls straight through to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1, while s2 is cleared and
                    ' rewritten for each candidate schema in the loop.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap filter before the byte loop. For example, a
                        ' 1200-byte s1 and a 1180-byte candidate are skipped without reading
                        ' either stream.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until s1 is exhausted or a pair of bytes
                            ' differs. The loop body is empty because the reads in the condition
                            ' do the work.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 has been read to its end, the existing schema is treated as
                            ' the same one, and the method returns without adding to the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched, so the dataset schema
            ' is added to the set exactly at this point.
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
        ''' BeginInit and EndInit bracket InitClass, so the column definitions are applied as a
        ''' single initialization after the table name is set.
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
        ''' Copies table-level settings from an untyped table. CaseSensitive, Locale and Namespace
        ''' are copied only when they differ from the owning DataSet, so that otherwise they keep
        ''' following the dataset's values. The source table must belong to a DataSet, because
        ''' table.DataSet is read without a check. Columns and rows are not copied here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data. InitVars then binds
        ''' the cached column fields to those restored columns, which no constructor call to
        ''' InitClass does on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached fund code column, which is valid only after InitClass or InitVars has
        ''' assigned the field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
