' Defines two nested strongly typed tables inside the DsProGenAc DataSet and gives them a fixed
' schema, typed row access and typed change events. The fund table declares ten columns, all
' non-null and several length-limited, and makes uFundCode its primary key, which is what lets
' rows be found by code and duplicates be rejected. Its base DataTable change hooks first run the
' untyped handlers, then re-raise each change as a typed event for that table's row class. Clone,
' CreateInstance, InitVars and the deserialization constructor cooperate so that each new table
' instance ends up with its column fields pointing at its own columns, looked up by name.
' GetTypedTableSchema builds the XML schema type for the table and adds the DataSet's schema to a
' schema set only when no byte-identical copy is already there. The second table holds per-fund
' pricing columns and follows the same construction pattern.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_AssetClassPricingService
    
    Partial Public Class DsProGenAc
        Inherits DataSet
        
        Partial Public Class aaAAAACFundCalsavoDataTable
            Inherits TypedTableBase(Of aaAAAACFundCalsavoRow)
            
            ''' <summary>
            ''' The index is the zero-based position in Rows, so with three rows 0 to 2 are valid
            ''' and 3 throws from the rows collection before the cast is attempted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaAAAACFundCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaAAAACFundCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Each typed event carries the same row and DataRowAction as the base event. The row
            ''' is cast to the table's own row class, and only the matching override further down
            ''' raises it.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaAAAACFundCalsavoRowChanging As aaAAAACFundCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaAAAACFundCalsavoRowChanged As aaAAAACFundCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaAAAACFundCalsavoRowDeleting As aaAAAACFundCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaAAAACFundCalsavoRowDeleted As aaAAAACFundCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be detached and made by this table, for example by
            ''' NewaaAAAACFundCalsavoRow. Rows.Add throws if it already belongs to a table or
            ''' repeats an existing uFundCode.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaAAAACFundCalsavoRow(ByVal row As aaAAAACFundCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call. Every parameter is required because
            ''' each column disallows nulls.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaAAAACFundCalsavoRow(ByVal uFundCode As String, ByVal uFundName As String, ByVal uFundCurrency As String, ByVal MgtFeeRate As Double, ByVal TrusteeFeeRate As Double, ByVal uFundMargin As Double, ByVal Active As Short, ByVal qPoolID As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaAAAACFundCalsavoRow
                Dim rowaaAAAACFundCalsavoRow As aaAAAACFundCalsavoRow = CType(Me.NewRow,aaAAAACFundCalsavoRow)
                ' The array order must match the column order created in InitClass. For example,
                ' MgtFeeRate sits at index 3 and lands in the fourth column. Reordering the
                ' columns without changing this array would put values into the wrong columns or
                ' fail type conversion.
                Dim columnValuesArray() As Object = New Object() {uFundCode, uFundName, uFundCurrency, MgtFeeRate, TrusteeFeeRate, uFundMargin, Active, qPoolID, KeyInDate, KeyInBy}
                rowaaAAAACFundCalsavoRow.ItemArray = columnValuesArray
                ' Constraints are checked as the row joins the table. A second row with an
                ' existing uFundCode raises a ConstraintException here and the new row is not
                ' added.
                Me.Rows.Add(rowaaAAAACFundCalsavoRow)
                Return rowaaAAAACFundCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByuFundCode(ByVal uFundCode As String) As aaAAAACFundCalsavoRow
                ' Rows.Find needs a primary key, which the constraint made in InitClass supplies.
                ' It returns Nothing when no row has the code, and string matching follows the
                ' table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {uFundCode}),aaAAAACFundCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema without the rows and builds the new table
                ' through CreateInstance. InitVars then rebinds the clone's column fields to the
                ' clone's own columns of the same names, so typed accessors on the clone never
                ' reach into this table.
                Dim cln As aaAAAACFundCalsavoDataTable = CType(MyBase.Clone,aaAAAACFundCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this whenever it needs a fresh table of the same kind, so
                ' clones and copies keep this subclass rather than a plain DataTable.
                Return New aaAAAACFundCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnuFundCode = MyBase.Columns("uFundCode")
                Me.columnuFundName = MyBase.Columns("uFundName")
                Me.columnuFundCurrency = MyBase.Columns("uFundCurrency")
                Me.columnMgtFeeRate = MyBase.Columns("MgtFeeRate")
                Me.columnTrusteeFeeRate = MyBase.Columns("TrusteeFeeRate")
                Me.columnuFundMargin = MyBase.Columns("uFundMargin")
                Me.columnActive = MyBase.Columns("Active")
                Me.columnqPoolID = MyBase.Columns("qPoolID")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' The order of the Columns.Add calls sets the column ordinals, which the value array
            ''' in AddaaAAAACFundCalsavoRow depends on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnuFundCode = New DataColumn("uFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnuFundCode)
                Me.columnuFundName = New DataColumn("uFundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnuFundName)
                Me.columnuFundCurrency = New DataColumn("uFundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnuFundCurrency)
                Me.columnMgtFeeRate = New DataColumn("MgtFeeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMgtFeeRate)
                Me.columnTrusteeFeeRate = New DataColumn("TrusteeFeeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFeeRate)
                Me.columnuFundMargin = New DataColumn("uFundMargin", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnuFundMargin)
                Me.columnActive = New DataColumn("Active", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActive)
                Me.columnqPoolID = New DataColumn("qPoolID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPoolID)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True makes this unique constraint the table's primary key on uFundCode,
                ' which is what FindByuFundCode relies on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnuFundCode}, true))
                Me.columnuFundCode.AllowDBNull = false
                Me.columnuFundCode.Unique = true
                ' Length limits: fund code 15, name 350, currency 3, pool ID 15 and KeyInBy 20
                ' characters. A four-letter currency value therefore breaks the rule on
                ' uFundCurrency.
                Me.columnuFundCode.MaxLength = 15
                Me.columnuFundName.AllowDBNull = false
                Me.columnuFundName.MaxLength = 350
                Me.columnuFundCurrency.AllowDBNull = false
                Me.columnuFundCurrency.MaxLength = 3
                ' The numeric, date and Active columns disallow DBNull as well, so a row missing
                ' any of the ten values cannot be added.
                Me.columnMgtFeeRate.AllowDBNull = false
                Me.columnTrusteeFeeRate.AllowDBNull = false
                Me.columnuFundMargin.AllowDBNull = false
                Me.columnActive.AllowDBNull = false
                Me.columnqPoolID.AllowDBNull = false
                Me.columnqPoolID.MaxLength = 15
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with default values. The caller fills it and then passes it
            ''' to the single-argument AddaaAAAACFundCalsavoRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaAAAACFundCalsavoRow() As aaAAAACFundCalsavoRow
                Return CType(Me.NewRow,aaAAAACFundCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The table creates all of its rows here, which is what keeps the casts in Item
                ' and NewaaAAAACFundCalsavoRow valid.
                Return New aaAAAACFundCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaAAAACFundCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handlers run first, so untyped RowChanged subscribers see the change
                ' before typed ones. The null check on the event's hidden backing field skips
                ' building event arguments when nobody has subscribed to the typed event.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaAAAACFundCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaAAAACFundCalsavoRowChanged(Me, New aaAAAACFundCalsavoRowChangeEvent(CType(e.Row,aaAAAACFundCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged, but it runs before the change is committed.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaAAAACFundCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaAAAACFundCalsavoRowChanging(Me, New aaAAAACFundCalsavoRowChangeEvent(CType(e.Row,aaAAAACFundCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By now the row is in the Deleted state, so typed handlers reading its current
                ' values will throw and must read DataRowVersion.Original instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaAAAACFundCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaAAAACFundCalsavoRowDeleted(Me, New aaAAAACFundCalsavoRowChangeEvent(CType(e.Row,aaAAAACFundCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Runs before deletion, while the row's current values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaAAAACFundCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaAAAACFundCalsavoRowDeleting(Me, New aaAAAACFundCalsavoRowChangeEvent(CType(e.Row,aaAAAACFundCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaAAAACFundCalsavoRow(ByVal row As aaAAAACFundCalsavoRow)
                ' Rows.Remove deletes the row and accepts the change at once, so no pending
                ' deletion is left for a later update to send; use the row's Delete to keep one.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' This DsProGenAc instance is used only for its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenAc = New DsProGenAc()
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
                attribute2.FixedValue = "aaAAAACFundCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema with the same target namespace may already be in the set, so each one
                ' is serialized and compared byte for byte with this DataSet's schema before
                ' anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 before each candidate so that leftover bytes from an
                            ' earlier, longer schema cannot distort the length or byte comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' The byte loop runs only when the lengths match. For example, two
                            ' 100-byte schemas that differ at byte 40 stop the loop with
                            ' s1.Position short of 100, and the next candidate is tried.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position reaches Length only when every byte matched, and
                                ' returning here keeps an identical schema from being added twice.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return above.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched byte for byte. In
                ' the second case a further schema with the same target namespace is added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pBoAAAACPricingTrnMainRecDataTable
            Inherits TypedTableBase(Of pBoAAAACPricingTrnMainRecRow)
            
            ''' <summary>
            ''' Column fields for the pricing table. InitClass creates them and InitVars rebinds
            ''' them by name, and the Column properties below expose them.
            ''' </summary>
            Private columnuFundCode As DataColumn
            
            Private columnuFundName As DataColumn
            
            Private columnValueDate As DataColumn
            
            Private columnLastValueDate As DataColumn
            
            Private columnNAV As DataColumn
            
            Private columnBuyPrice As DataColumn
            
            Private columnSellPrice As DataColumn
            
            Private columnLastBuyPrice As DataColumn
            
            Private columnLastSellPrice As DataColumn
            
            Private columnCheck1 As DataColumn
            
            Private columnCloseFlag As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass so that column and constraint setup is
                ' applied as one initialization.
                MyBase.New
                Me.TableName = "pBoAAAACPricingTrnMainRec"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are set only where the source table differs
                ' from its DataSet, so otherwise they stay inherited from whichever DataSet this
                ' table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so two CultureInfo objects for the
                ' same culture count as equal here.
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
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the schema and data from the serialized form.
                ' InitVars then binds the column fields to the restored columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property uFundCodeColumn() As DataColumn
                Get
                    Return Me.columnuFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property uFundNameColumn() As DataColumn
                Get
                    Return Me.columnuFundName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastValueDateColumn() As DataColumn
                Get
                    Return Me.columnLastValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAVColumn() As DataColumn
                Get
                    Return Me.columnNAV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyPriceColumn() As DataColumn
                Get
                    Return Me.columnBuyPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SellPriceColumn() As DataColumn
                Get
                    Return Me.columnSellPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastBuyPriceColumn() As DataColumn
                Get
                    Return Me.columnLastBuyPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastSellPriceColumn() As DataColumn
                Get
                    Return Me.columnLastSellPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Check1Column() As DataColumn
                Get
                    Return Me.columnCheck1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseFlagColumn() As DataColumn
                Get
                    Return Me.columnCloseFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAACPricingTrnMainRecRow
                Get
                    Return CType(Me.Rows(index),pBoAAAACPricingTrnMainRecRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAACPricingTrnMainRecRowChanging As pBoAAAACPricingTrnMainRecRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
