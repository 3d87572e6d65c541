' Defines typed DataTable classes for two stored-procedure result sets inside the DsProGenBo
' DataSet. The position table builds its thirteen columns in InitClass, caches each DataColumn in
' a field, and rebinds those fields by column name in InitVars after a clone. Rows are created
' through NewRowFromBuilder, so every row is the typed row class; the Add overloads, the Item
' indexer and the change-event overrides depend on that cast. GetTypedTableSchema supplies the XML
' schema for serialization and adds the DataSet's schema to the caller's set only when an
' identical copy is not already there. The second table shows its constructors, which set the
' table name and either build columns between BeginInit and EndInit or copy settings from an
' existing table.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization


Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_GetBloombergIntegrationPositionDataTable
        Inherits TypedTableBase(Of sp_GetBloombergIntegrationPositionRow)
        
        ''' <summary>
        ''' Each column property returns the DataColumn cached in a field, so the getter does no
        ''' name lookup. If InitVars could not find a column by name, the field holds Nothing and so
        ''' does the property.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Portfolio_NameColumn() As DataColumn
            Get
                Return Me.columnPortfolio_Name
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ISINColumn() As DataColumn
            Get
                Return Me.columnISIN
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecurityColumn() As DataColumn
            Get
                Return Me.columnSecurity
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SedolColumn() As DataColumn
            Get
                Return Me.columnSedol
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CusipColumn() As DataColumn
            Get
                Return Me.columnCusip
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Security_NameColumn() As DataColumn
            Get
                Return Me.columnSecurity_Name
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PositionColumn() As DataColumn
            Get
                Return Me.columnPosition
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WeightColumn() As DataColumn
            Get
                Return Me.columnWeight
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Market_PriceColumn() As DataColumn
            Get
                Return Me.columnMarket_Price
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Cost_PriceColumn() As DataColumn
            Get
                Return Me.columnCost_Price
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property As_of_DateColumn() As DataColumn
            Get
                Return Me.columnAs_of_Date
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property New_ClassificationColumn() As DataColumn
            Get
                Return Me.columnNew_Classification
            End Get
        End Property
        
        ''' <summary>
        ''' Maps to the column named "Portfolio Name 2", a String limited to 67 characters by
        ''' InitClass, separate from the 50-character "Portfolio Name" column.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Portfolio_Name_2Column() As DataColumn
            Get
                Return Me.columnPortfolio_Name_2
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges removes them, so
                ' this count can be larger than the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetBloombergIntegrationPositionRow
            Get
                ' The cast always succeeds because NewRowFromBuilder creates every row as this
                ' type. An index outside zero to Count minus one throws from the Rows collection.
                Return CType(Me.Rows(index),sp_GetBloombergIntegrationPositionRow)
            End Get
        End Property
        
        
        
        
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_GetBloombergIntegrationPositionRow(ByVal row As sp_GetBloombergIntegrationPositionRow)
            ' The row should come from Newsp_GetBloombergIntegrationPositionRow on this table.
            ' Adding a row that already belongs to a table throws.
            Me.Rows.Add(row)
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ' NewRow goes through NewRowFromBuilder, so the CType cannot fail. The row stays
            ' detached until the Rows.Add call below.
            Dim rowsp_GetBloombergIntegrationPositionRow As sp_GetBloombergIntegrationPositionRow = CType(Me.NewRow,sp_GetBloombergIntegrationPositionRow)
            ' The array order must match the column order created in InitClass. For example,
            ' Position lands at index 6, the Decimal "Position" column, and Market_Price lands at
            ' index 8, the Double "Market Price" column. Reordering either list silently puts
            ' values into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {Portfolio_Name, ISIN, Security, Sedol, Cusip, Security_Name, Position, Weight, Market_Price, Cost_Price, As_of_Date, New_Classification, Portfolio_Name_2}
            ' Values are assigned while the row is still detached. A String value longer than its
            ' column's MaxLength, such as a two-character Weight, fails the length check.
            rowsp_GetBloombergIntegrationPositionRow.ItemArray = columnValuesArray
            ' Adding the row raises RowChanging and RowChanged, which the overrides below forward
            ' as typed events.
            Me.Rows.Add(rowsp_GetBloombergIntegrationPositionRow)
            Return rowsp_GetBloombergIntegrationPositionRow
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone builds the copy through CreateInstance and copies the column schema,
            ' but the cached column fields of the new instance are still unset.
            Dim cln As sp_GetBloombergIntegrationPositionDataTable = CType(MyBase.Clone,sp_GetBloombergIntegrationPositionDataTable)
            ' Without this rebinding, every column property on the clone would return Nothing even
            ' though the columns exist.
            cln.InitVars
            Return cln
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' DataTable.Clone and related base operations call this to create the new table, so
            ' the copy is this typed class rather than a plain DataTable.
            Return New sp_GetBloombergIntegrationPositionDataTable()
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookups are by the exact column names used in InitClass, spaces included. A name
            ' that is not present returns Nothing, and only that column's property breaks.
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
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here defines the ItemArray positions that the
            ' Add overload relies on. Position and Cost Price are Decimal, Market Price is Double,
            ' As of Date is Date, and the rest are String.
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
            ' Every column is marked ReadOnly, so changing a value of a row that is already in the
            ' table raises ReadOnlyException. MaxLength is set only on the String columns.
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
            ' Weight is a String column limited to one character.
            Me.columnWeight.MaxLength = 1
            Me.columnMarket_Price.ReadOnly = true
            Me.columnCost_Price.ReadOnly = true
            Me.columnAs_of_Date.ReadOnly = true
            Me.columnNew_Classification.ReadOnly = true
            ' New Classification allows at most 16 characters.
            Me.columnNew_Classification.MaxLength = 16
            Me.columnPortfolio_Name_2.ReadOnly = true
            Me.columnPortfolio_Name_2.MaxLength = 67
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_GetBloombergIntegrationPositionRow() As sp_GetBloombergIntegrationPositionRow
            ' The returned row is detached and is not counted in Rows until it is passed to
            ' Addsp_GetBloombergIntegrationPositionRow.
            Return CType(Me.NewRow,sp_GetBloombergIntegrationPositionRow)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base class calls this for every row it creates, including NewRow and loading.
            ' This is what guarantees the typed casts in Item and in the event overrides.
            Return New sp_GetBloombergIntegrationPositionRow(builder)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type to use when it builds typed row arrays.
            Return GetType(sp_GetBloombergIntegrationPositionRow)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call runs first, so plain DataTable RowChanged handlers fire before the
            ' typed event. The typed event args are built only when a handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_GetBloombergIntegrationPositionRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_GetBloombergIntegrationPositionRowChanged(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
            End If
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Runs before the change is committed to the row, matching the base RowChanging
            ' timing; e.Action passes through unchanged.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_GetBloombergIntegrationPositionRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_GetBloombergIntegrationPositionRowChanging(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
            End If
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after a row has been marked Deleted; the row object is still passed in the
            ' typed args.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_GetBloombergIntegrationPositionRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_GetBloombergIntegrationPositionRowDeleted(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
            End If
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before the delete takes effect, with the same base-first order as the other
            ' overrides.
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_GetBloombergIntegrationPositionRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_GetBloombergIntegrationPositionRowDeleting(Me, New sp_GetBloombergIntegrationPositionRowChangeEvent(CType(e.Row,sp_GetBloombergIntegrationPositionRow), e.Action))
            End If
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_GetBloombergIntegrationPositionRow(ByVal row As sp_GetBloombergIntegrationPositionRow)
            ' Rows.Remove detaches the row at once instead of marking it Deleted, so no deletion
            ' is kept for a later AcceptChanges or update.
            Me.Rows.Remove(row)
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
            ' Builds a complex type whose sequence allows any number of elements from the XML
            ' Schema namespace, followed by one required element from the DataSet diffgram
            ' namespace. Fixed attributes record the DataSet namespace and this table's type name.
            Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
            Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
            ' A throwaway DsProGenBo instance supplies both the namespace for the fixed attribute
            ' and the serializable schema below.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs; together with
            ' MinOccurs 0, schema elements are optional and repeatable.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_GetBloombergIntegrationPositionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the caller's set already holds schemas for the same target namespace, each one is
            ' compared byte for byte with the DataSet's schema, so the same schema is not added
            ' twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once, while s2 is reused for each candidate schema.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) clears the previous candidate before the next one is
                        ' written into s2.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only same-length serializations are compared byte by byte. For example,
                        ' 1200 bytes against 1201 bytes skips straight to the next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first differing byte or at the end of s1.
                            ' Reaching the end of s1 is taken as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' Returning here, before xs.Add, leaves the existing schema in the
                                ' set. The Finally block still closes both streams.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early return, on falling out of the loop and on exceptions, so
                    ' both memory streams are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent from the set or no candidate matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GetMstDistinctByFundStockMasterIDDataTable
        Inherits TypedTableBase(Of sp_GetMstDistinctByFundStockMasterIDRow)
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name matches the stored procedure result name that the DataSet and
            ' serialization use to identify this table.
            Me.TableName = "sp_GetMstDistinctByFundStockMasterID"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. Otherwise the new table keeps its defaults and follows
            ' whichever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than by object reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because they have no
            ' DataSet-level default to fall back on.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the table from info, and InitVars runs afterwards so
            ' it can see the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                ' Returns the cached field directly, like the position table's column properties.
                Return Me.columnqFundCode
            End Get
        End Property
    End Class
    
End Class
End Namespace
