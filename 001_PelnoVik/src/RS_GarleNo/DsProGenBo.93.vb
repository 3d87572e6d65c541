' Defines typed DataTable classes nested in the DsProGenBo DataSet, giving each result set named
' DataColumn accessors, typed row creation and typed row events. For the position table, InitClass
' builds the thirteen columns with their types, read-only flags and length limits. InitVars
' rebinds the column fields by name after cloning or deserialization, so the two must use the same
' names. Rows are created through NewRowFromBuilder, which is why the casts in Item and the event
' overrides hold. GetTypedTableSchema supplies the XML schema used when the table is serialized,
' and adds the DataSet schema to the caller's set unless a matching copy is already registered.
' The second table follows the same construction pattern and exposes the qFundCode column.
Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_GetBloombergIntegrationPositionDataTable
            Inherits TypedTableBase(Of sp_GetBloombergIntegrationPositionRow)
            
            ''' <summary>
            ''' Each column property below returns the DataColumn field that InitClass creates and
            ''' InitVars rebinds. Callers can index rows by column object instead of by the spaced
            ''' column names such as "Portfolio Name".
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Portfolio_NameColumn() As DataColumn
                Get
                    Return Me.columnPortfolio_Name
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINColumn() As DataColumn
                Get
                    Return Me.columnISIN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecurityColumn() As DataColumn
                Get
                    Return Me.columnSecurity
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SedolColumn() As DataColumn
                Get
                    Return Me.columnSedol
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CusipColumn() As DataColumn
                Get
                    Return Me.columnCusip
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Security_NameColumn() As DataColumn
                Get
                    Return Me.columnSecurity_Name
                End Get
            End Property
            
            ''' <summary>
            ''' Position is typed Decimal, unlike the string identifier columns before it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PositionColumn() As DataColumn
                Get
                    Return Me.columnPosition
                End Get
            End Property
            
            ''' <summary>
            ''' Weight is stored as a String column capped at one character by InitClass, so a
            ''' longer value is rejected when written.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WeightColumn() As DataColumn
                Get
                    Return Me.columnWeight
                End Get
            End Property
            
            ''' <summary>
            ''' Market Price is a Double column while Cost Price is Decimal, so code comparing the
            ''' two must convert one side.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Market_PriceColumn() As DataColumn
                Get
                    Return Me.columnMarket_Price
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Cost_PriceColumn() As DataColumn
                Get
                    Return Me.columnCost_Price
                End Get
            End Property
            
            ''' <summary>
            ''' As of Date holds a Date value and carries no length limit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property As_of_DateColumn() As DataColumn
                Get
                    Return Me.columnAs_of_Date
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property New_ClassificationColumn() As DataColumn
                Get
                    Return Me.columnNew_Classification
                End Get
            End Property
            
            ''' <summary>
            ''' Portfolio Name 2 is a column separate from Portfolio Name, with a 67-character limit
            ''' rather than 50.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Portfolio_Name_2Column() As DataColumn
                Get
                    Return Me.columnPortfolio_Name_2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every DataRow in Rows, which includes rows marked Deleted that
                    ' AcceptChanges has not yet removed.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetBloombergIntegrationPositionRow
                Get
                    ' The cast holds because NewRowFromBuilder creates every row of this table as
                    ' the typed row class. An index outside 0 to Count minus 1 makes Rows throw.
                    Return CType(Me.Rows(index),sp_GetBloombergIntegrationPositionRow)
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetBloombergIntegrationPositionRow(ByVal row As sp_GetBloombergIntegrationPositionRow)
                ' Adds a row already created for this table, such as one from the parameterless
                ' new-row method. A row that belongs to another table, or is already in this one,
                ' makes Rows.Add throw.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetBloombergIntegrationPositionRow(ByVal Portfolio_Name As String, ByVal ISIN As String, ByVal Security As String, ByVal Sedol As String, ByVal Cusip As String, ByVal Security_Name As String, ByVal Position As Decimal, ByVal Weight As String, ByVal Market_Price As Double, ByVal Cost_Price As Decimal, ByVal As_of_Date As Date, ByVal New_Classification As String, ByVal Portfolio_Name_2 As String) As sp_GetBloombergIntegrationPositionRow
                ' NewRow goes through NewRowFromBuilder, so the returned DataRow is already the
                ' typed row class and the cast cannot fail.
                Dim rowsp_GetBloombergIntegrationPositionRow As sp_GetBloombergIntegrationPositionRow = CType(Me.NewRow,sp_GetBloombergIntegrationPositionRow)
                ' Values must follow the exact order in which InitClass added the columns: index 0
                ' is Portfolio Name, index 6 is Position (Decimal), index 8 is Market Price
                ' (Double), index 10 is As of Date and index 12 is Portfolio Name 2. Swapping two
                ' arguments puts a value into the wrong column or fails type conversion.
                Dim columnValuesArray() As Object = New Object() {Portfolio_Name, ISIN, Security, Sedol, Cusip, Security_Name, Position, Weight, Market_Price, Cost_Price, As_of_Date, New_Classification, Portfolio_Name_2}
                ' The values are set while the row is still detached, before Rows.Add; once the
                ' row is in the table, the ReadOnly flags from InitClass block edits to these
                ' columns. A string longer than its column's MaxLength, such as a two-character
                ' Weight, makes this assignment throw.
                rowsp_GetBloombergIntegrationPositionRow.ItemArray = columnValuesArray
                ' Adding the row fires OnRowChanging and OnRowChanged with action Add, which in
                ' turn raise the typed events below.
                Me.Rows.Add(rowsp_GetBloombergIntegrationPositionRow)
                Return rowsp_GetBloombergIntegrationPositionRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a new instance made by CreateInstance, but
                ' the column fields of that instance are still unset at this point.
                Dim cln As sp_GetBloombergIntegrationPositionDataTable = CType(MyBase.Clone,sp_GetBloombergIntegrationPositionDataTable)
                ' InitVars looks the columns up by name in the copy, so its column properties
                ' point at its own columns rather than staying Nothing.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base DataTable calls this when it needs a fresh instance, for example during
                ' Clone, so the copy keeps this typed class.
                Return New sp_GetBloombergIntegrationPositionDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup uses the exact column name from InitClass, spaces included. A name
                ' absent from Columns leaves its field set to Nothing rather than throwing.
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
                ' Columns are added in the order that the value-array add overload relies on.
                ' Reordering these lines changes which argument lands in which column.
                Me.columnPortfolio_Name = New DataColumn("Portfolio Name", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPortfolio_Name)
                Me.columnISIN = New DataColumn("ISIN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISIN)
                Me.columnSecurity = New DataColumn("Security", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecurity)
                Me.columnSedol = New DataColumn("Sedol", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSedol)
                Me.columnCusip = New DataColumn("Cusip", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCusip)
                Me.columnSecurity_Name = New DataColumn("Security Name", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecurity_Name)
                Me.columnPosition = New DataColumn("Position", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPosition)
                Me.columnWeight = New DataColumn("Weight", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWeight)
                Me.columnMarket_Price = New DataColumn("Market Price", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarket_Price)
                Me.columnCost_Price = New DataColumn("Cost Price", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCost_Price)
                Me.columnAs_of_Date = New DataColumn("As of Date", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAs_of_Date)
                Me.columnNew_Classification = New DataColumn("New Classification", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNew_Classification)
                Me.columnPortfolio_Name_2 = New DataColumn("Portfolio Name 2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPortfolio_Name_2)
                ' After all columns exist, each one is marked ReadOnly, so values can be set only
                ' on a new row before it is added. MaxLength is set on the String columns: 50
                ' characters for the identifier and name columns, 16 for New Classification and 67
                ' for Portfolio Name 2.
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
                ' The numeric and date columns get no MaxLength because the limit applies only to
                ' string data.
                Me.columnPosition.ReadOnly = true
                Me.columnWeight.ReadOnly = true
                ' Weight allows a single character, so a value such as "12" exceeds the limit and
                ' is rejected when assigned.
                Me.columnWeight.MaxLength = 1
                Me.columnMarket_Price.ReadOnly = true
                Me.columnCost_Price.ReadOnly = true
                Me.columnAs_of_Date.ReadOnly = true
                Me.columnNew_Classification.ReadOnly = true
                Me.columnNew_Classification.MaxLength = 16
                Me.columnPortfolio_Name_2.ReadOnly = true
                Me.columnPortfolio_Name_2.MaxLength = 67
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetBloombergIntegrationPositionRow() As sp_GetBloombergIntegrationPositionRow
                ' Returns a detached typed row with no values set. The row joins the table only
                ' when passed to the add method, so its read-only columns can be filled in first.
                Return CType(Me.NewRow,sp_GetBloombergIntegrationPositionRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row this table creates, whether through NewRow, cloning or loading data,
                ' comes through here. That is what makes the typed casts elsewhere in the class
                ' valid.
                Return New sp_GetBloombergIntegrationPositionRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to build, matching the class that
                ' NewRowFromBuilder returns.
                Return GetType(sp_GetBloombergIntegrationPositionRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, then the same change is raised again as a typed
                ' event carrying the cast row and the unchanged action.
                MyBase.OnRowChanged(e)
                RaiseEvent sp_GetBloombergIntegrationPositionRowChanged(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Follows the same order as OnRowChanged: the base notification comes first, then
                ' the typed changing event for the same row and action.
                MyBase.OnRowChanging(e)
                RaiseEvent sp_GetBloombergIntegrationPositionRowChanging(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The base deleted notification runs before the typed event, which passes the same
                ' row and action on to typed listeners.
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_GetBloombergIntegrationPositionRowDeleted(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' The base deleting notification runs first, then the typed deleting event is
                ' raised for the same row.
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_GetBloombergIntegrationPositionRowDeleting(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetBloombergIntegrationPositionRow(ByVal row As sp_GetBloombergIntegrationPositionRow)
                ' Rows.Remove takes the row out of the table at once instead of leaving it marked
                ' Deleted, so it no longer counts toward Count.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that describes one table element for XML serialization.
                ' The DataSet instance is created only to read its namespace and its schema.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' so an inline schema may precede the data.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires one element from the diffgram namespace, which
                ' carries the row data and its change state.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the DataSet namespace and the table class name, so a
                ' reader can match the element back to this typed table.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetBloombergIntegrationPositionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The DataSet schema is added to xs only if no matching copy is registered under
                ' the same target namespace. This keeps it from being added twice when several
                ' tables of the DataSet are described into one set.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate is written
                        ' into s2, which is emptied with SetLength(0) before each reuse.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first as a cheap filter; for example, a
                            ' 4000-byte candidate against a 4100-byte DataSet schema is skipped
                            ' without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are rewound and read in step, one byte at a time.
                                ' The loop stops at the first pair of bytes that differ, or when
                                ' s1 reaches its end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned and xs is left unchanged. The Finally block still
                                ' closes both streams on this early return.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Either no schema exists for this namespace or none matched, so the DataSet
                ' schema is registered before the type is returned.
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
            Inherits TypedTableBase(Of sp_GetMstDistinctByFundStockMasterIDRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Sets the table name, then wraps InitClass in BeginInit and EndInit so that the
                ' columns are created as one initialization.
                MyBase.New
                Me.TableName = "sp_GetMstDistinctByFundStockMasterID"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet's values, so settings still inherited from the DataSet stay
                ' inherited. table must belong to a DataSet, because table.DataSet is read without
                ' a Nothing check.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, which gives the culture name; for
                ' example, en-US against en-GB differs, so the table's locale is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
                ' above.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data. InitVars
                ' then binds the column fields to them by name, since InitClass does not run on
                ' this path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    ' Returns the field bound by InitClass or InitVars. It is Nothing if no column
                    ' of that name existed when InitVars ran.
                    Return Me.columnqFundCode
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
