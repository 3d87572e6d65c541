' A typed DataSet's table code for XML schema export and typed row access. GetTypedTableSchema
' builds the XML schema type that describes one table when it is serialized on its own, and it
' makes sure the dataset's schema is in the caller's schema set exactly once. The second table
' class has the same 24-column layout each time it is built. It caches its DataColumn objects in
' fields through InitVars, and the column properties, the typed row add methods, the key lookup
' and the indexer all read those fields. Any constructor or clone that produces a table with
' columns must run InitVars before those members are used.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class tmpUTFDailyIncomeWithFundNameDataTable
            Inherits Global.System.Data.TypedTableBase(Of tmpUTFDailyIncomeWithFundNameRow)
            
            ''' <summary>
            ''' Builds the complex type that describes this table when it is serialized by itself.
            ''' The type is a sequence of XSD-namespace elements, allowed from zero to unbounded
            ''' times, followed by one diffgram element, both checked laxly. It carries fixed
            ''' attributes naming the dataset namespace and the table type. As a side effect it
            ''' registers the dataset's schema in xs, unless a schema with the same target namespace
            ''' and the same written bytes is already there, so repeated calls do not add
            ''' duplicates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read its Namespace and its
                ' serializable schema. Nothing is stored in it.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs at Decimal.MaxValue lets the schema part appear any
                ' number of times, including not at all.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 and the default MaxOccurs of 1 make exactly one diffgram element
                ' required after the schema part.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed value means a reader of the schema sees this exact namespace string,
                ' taken from the dataset rather than typed in here.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "tmpUTFDailyIncomeWithFundNameDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This schema is what gets compared against the set and, when no match is found,
                ' added to it at the end.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Contains checks only the target namespace. A schema already under that namespace
                ' may still differ, so the candidates are compared byte by byte below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1. Each candidate is written
                        ' into s2, and SetLength(0) first clears the previous candidate's bytes so
                        ' stale data cannot affect the comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter. For example, a 1200-byte s1
                            ' against a 1180-byte candidate skips the byte loop and moves on to
                            ' the next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream and moves both
                                ' positions forward. The loop stops when s1 is used up or when a
                                ' pair of bytes differs, and the loop body has nothing to do.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match. The method then
                                ' returns without adding, so the existing schema in xs is reused.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit: the early
                        ' Return on a match, a normal fall-through, or an exception thrown while
                        ' writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from xs or when no candidate matched. The
                ' dataset schema is added, so xs holds it alongside the returned type.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_tmpUTFDailyIncomeDistTrnGetDataDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_tmpUTFDailyIncomeDistTrnGetDataRow)
            
            ''' <summary>
            ''' Builds an empty table of this type. TableName is set first. BeginInit and EndInit
            ''' bracket InitClass, so the table's setup runs as one initialization pass before any
            ''' caller sees the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_tmpUTFDailyIncomeDistTrnGetData"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Creates a typed shell from an existing table, copying its name, prefix and minimum
            ''' capacity, but no columns or rows. InitVars is not called here. The source table must
            ''' belong to a DataSet, because table.DataSet is read without a null check, and a table
            ''' with no DataSet throws at the first comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its dataset's value. Otherwise the new table keeps inheriting the setting from
                ' whatever dataset later holds it, rather than freezing a copied value.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names. For example, "en-US" against
                ' "en-US" counts as equal and nothing is copied, while "en-US" against "fr-FR"
                ' copies the table's locale.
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
            ''' The deserialization constructor. The base constructor restores the table and its
            ''' columns from info. InitVars must follow, because the cached column fields are not
            ''' serialized and would otherwise stay Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns a field filled by InitVars. Until InitVars has run, or
            ''' if no column of that name exists, the property returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDistTrnIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqDistTrnID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFIDEventIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFIDEventID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnits
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalDistributionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalDistribution
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DividendEqualizationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDividendEqualization
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxableIncomeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxableIncome
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LocalTaxationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLocalTaxation
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignTaxationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnForeignTaxation
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NonAllowableExpColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNonAllowableExp
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NonTaxableIncColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNonTaxableInc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WTHTaxAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWTHTaxAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetDistAmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetDistAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DistMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDistMethod
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnEventTrxIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnEventTrxID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFEventIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUTFEventID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count includes rows marked Deleted until changes are accepted. A table with 5
            ''' rows, one of them deleted but not yet accepted, still reports 5.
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
            ''' Indexes Rows by position and casts the result to the typed row. An index outside 0
            ''' to Count - 1 throws from the row collection, and the indexer does not return
            ''' Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_tmpUTFDailyIncomeDistTrnGetDataRow
                Get
                    Return CType(Me.Rows(index),sp_tmpUTFDailyIncomeDistTrnGetDataRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Four typed row events, for before and after a change and before and after a
            ''' deletion, all sharing one handler type so subscribers receive the typed row.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_tmpUTFDailyIncomeDistTrnGetDataRowChanging As sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_tmpUTFDailyIncomeDistTrnGetDataRowChanged As sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_tmpUTFDailyIncomeDistTrnGetDataRowDeleting As sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_tmpUTFDailyIncomeDistTrnGetDataRowDeleted As sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row already built, normally one taken from NewRow on this table. The row
            ''' collection rejects a row that already belongs to this table or to another table, and
            ''' it enforces the table's constraints at this point.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_tmpUTFDailyIncomeDistTrnGetDataRow(ByVal row As sp_tmpUTFDailyIncomeDistTrnGetDataRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row with NewRow and fills all 24 values at once through ItemArray, then
            ''' appends it. The array is matched to columns by ordinal, so its order must follow the
            ''' column order. For example, Units lands in ordinal 6 and TotalDistribution in ordinal
            ''' 7. The Date and Decimal parameters cannot carry Nothing, so a null value needs the
            ''' single-row overload instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_tmpUTFDailyIncomeDistTrnGetDataRow(ByVal qDistTrnID As String, ByVal qFIDEventID As String, ByVal qMasterID As String, ByVal ExDate As Date, ByVal qStockCode As String, ByVal qFundCode As String, ByVal Units As Decimal, ByVal TotalDistribution As Decimal, ByVal DividendEqualization As Decimal, ByVal TaxableIncome As Decimal, ByVal LocalTaxation As Decimal, ByVal ForeignTaxation As Decimal, ByVal NonAllowableExp As Decimal, ByVal NonTaxableInc As Decimal, ByVal WTHTaxAmt As Decimal, ByVal NetDistAmount As Decimal, ByVal DistMethod As String, ByVal qTrnEventTrxID As String, ByVal qUTFEventID As String, ByVal Status As String, ByVal Remarks As String, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal FundName As String) As sp_tmpUTFDailyIncomeDistTrnGetDataRow
                Dim rowsp_tmpUTFDailyIncomeDistTrnGetDataRow As sp_tmpUTFDailyIncomeDistTrnGetDataRow = CType(Me.NewRow,sp_tmpUTFDailyIncomeDistTrnGetDataRow)
                Dim columnValuesArray() As Object = New Object() {qDistTrnID, qFIDEventID, qMasterID, ExDate, qStockCode, qFundCode, Units, TotalDistribution, DividendEqualization, TaxableIncome, LocalTaxation, ForeignTaxation, NonAllowableExp, NonTaxableInc, WTHTaxAmt, NetDistAmount, DistMethod, qTrnEventTrxID, qUTFEventID, Status, Remarks, KeyInBy, KeyInDate, FundName}
                ' Setting ItemArray converts each value to its column's type and throws if a value
                ' cannot be converted. The row is not yet in the table at that moment.
                rowsp_tmpUTFDailyIncomeDistTrnGetDataRow.ItemArray = columnValuesArray
                ' Adding the row is where key or other constraint checks run, so a duplicate key
                ' fails here, after the values were already accepted.
                Me.Rows.Add(rowsp_tmpUTFDailyIncomeDistTrnGetDataRow)
                Return rowsp_tmpUTFDailyIncomeDistTrnGetDataRow
            End Function
            
            ''' <summary>
            ''' Looks the row up through the table's primary key, using a one-value key array. It
            ''' returns Nothing when no row matches, and the lookup throws if the table has no
            ''' primary key. String matching follows the table's CaseSensitive setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqDistTrnID(ByVal qDistTrnID As String) As sp_tmpUTFDailyIncomeDistTrnGetDataRow
                Return CType(Me.Rows.Find(New Object() {qDistTrnID}),sp_tmpUTFDailyIncomeDistTrnGetDataRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies structure but not data, creating the new object through
            ''' CreateInstance. InitVars is then called on the clone so that its cached column
            ''' fields point to its own columns rather than the original's.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_tmpUTFDailyIncomeDistTrnGetDataDataTable = CType(MyBase.Clone,sp_tmpUTFDailyIncomeDistTrnGetDataDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this whenever it needs a new table instance, as in Clone, so
            ''' copies come back as this typed class instead of a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_tmpUTFDailyIncomeDistTrnGetDataDataTable()
            End Function
            
            ''' <summary>
            ''' Refreshes every cached column field by looking up the current Columns collection by
            ''' name. A name that is absent leaves its field Nothing, without an error. It must run
            ''' after the columns exist and again whenever the column objects are replaced, as after
            ''' deserialization or cloning, or the typed properties will point at stale or missing
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqDistTrnID = MyBase.Columns("qDistTrnID")
                Me.columnqFIDEventID = MyBase.Columns("qFIDEventID")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnExDate = MyBase.Columns("ExDate")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnUnits = MyBase.Columns("Units")
                Me.columnTotalDistribution = MyBase.Columns("TotalDistribution")
                Me.columnDividendEqualization = MyBase.Columns("DividendEqualization")
                Me.columnTaxableIncome = MyBase.Columns("TaxableIncome")
                Me.columnLocalTaxation = MyBase.Columns("LocalTaxation")
                Me.columnForeignTaxation = MyBase.Columns("ForeignTaxation")
                Me.columnNonAllowableExp = MyBase.Columns("NonAllowableExp")
                Me.columnNonTaxableInc = MyBase.Columns("NonTaxableInc")
                Me.columnWTHTaxAmt = MyBase.Columns("WTHTaxAmt")
                Me.columnNetDistAmount = MyBase.Columns("NetDistAmount")
                Me.columnDistMethod = MyBase.Columns("DistMethod")
                Me.columnqTrnEventTrxID = MyBase.Columns("qTrnEventTrxID")
                Me.columnqUTFEventID = MyBase.Columns("qUTFEventID")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnFundName = MyBase.Columns("FundName")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
