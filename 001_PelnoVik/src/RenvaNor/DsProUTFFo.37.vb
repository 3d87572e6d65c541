' Defines two typed DataTables nested in a typed DataSet. The first table supplies an XML schema
' type for the table, and registers the dataset's own schema in the caller's schema set unless a
' schema with the same target namespace already matches it byte for byte. The second table keeps
' one private field per column, which InitVars fills by looking up column names in the Columns
' collection. Its constructors, Clone and deserialization path each refresh those fields before
' the typed column properties are read. Rows are added, indexed and found through typed wrappers
' over the base Rows collection.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits DataSet
    
    Partial Public Class tmpUTFDailyIncomeWithFundNameDataTable
        Inherits TypedTableBase(Of tmpUTFDailyIncomeWithFundNameRow)
        
        ''' <summary>
        ''' Builds a complex type whose content is a sequence of two wildcard elements, one for XML
        ''' Schema content and one for a diffgram, plus two fixed attributes. As a side effect it
        ''' makes sure the dataset schema is present in xs, so the caller's schema set can resolve
        ''' the namespace. The same type object is returned on every path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is created only to read its Namespace and its serializable
            ' schema; it is never filled with data.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes this wildcard optional and
            ' effectively unbounded, so any number of schema elements, including none, is
            ' accepted.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates wildcard content when a matching schema is available and
            ' skips validation otherwise.
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with MaxOccurs left at its default of 1 means exactly one diffgram
            ' element is required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue pins the attribute, so an instance document may omit it or repeat this
            ' exact value, but may not give another value.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tmpUTFDailyIncomeWithFundNameDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Registering an equivalent schema a second time is avoided by first checking whether
            ' the namespace is already present and then comparing serialized bytes.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1. Each candidate reuses s2,
                    ' which SetLength(0) empties first so bytes from an earlier candidate cannot
                    ' linger.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates whose serialized length differs are skipped without reading a
                        ' byte. For example, lengths of 900 and 912 never enter the byte loop.
                        If (s1.Length = s2.Length) Then
                            ' Both streams were just written and sit at their ends, so they are
                            ' rewound before the comparison reads them.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each test reads one byte from each stream, so both positions advance
                            ' together. The loop stops when s1 reaches its end or when a pair of
                            ' bytes differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match, and the method returns
                            ' without adding dsSchema, which leaves xs unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on the early return, on normal loop completion and on
                    ' an exception, so both memory streams are closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This line is reached when the namespace is absent from xs or when no candidate
            ' passed the comparison. In both cases the dataset schema is added.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_tmpUTFDailyIncomeDistTrnGetDataDataTable
        Inherits TypedTableBase(Of sp_tmpUTFDailyIncomeDistTrnGetDataRow)
        
        ''' <summary>
        ''' Sets the table name before InitClass runs, and brackets InitClass between BeginInit and
        ''' EndInit so that work is done inside one initialization phase.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_tmpUTFDailyIncomeDistTrnGetData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set only when they differ from the owning
            ' dataset's values. Otherwise this table keeps whatever it would inherit.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two CultureInfo objects for the
            ' same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity have no dataset-level counterpart, so they are copied
            ' unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Every typed column property returns the field cached by InitVars, so the value reflects
        ''' the Columns collection as it stood at the last InitVars call. It is Nothing if no column
        ''' had that name then.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qDistTrnIDColumn() As DataColumn
            Get
                Return Me.columnqDistTrnID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFIDEventIDColumn() As DataColumn
            Get
                Return Me.columnqFIDEventID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExDateColumn() As DataColumn
            Get
                Return Me.columnExDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsColumn() As DataColumn
            Get
                Return Me.columnUnits
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalDistributionColumn() As DataColumn
            Get
                Return Me.columnTotalDistribution
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DividendEqualizationColumn() As DataColumn
            Get
                Return Me.columnDividendEqualization
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxableIncomeColumn() As DataColumn
            Get
                Return Me.columnTaxableIncome
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocalTaxationColumn() As DataColumn
            Get
                Return Me.columnLocalTaxation
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ForeignTaxationColumn() As DataColumn
            Get
                Return Me.columnForeignTaxation
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NonAllowableExpColumn() As DataColumn
            Get
                Return Me.columnNonAllowableExp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NonTaxableIncColumn() As DataColumn
            Get
                Return Me.columnNonTaxableInc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WTHTaxAmtColumn() As DataColumn
            Get
                Return Me.columnWTHTaxAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetDistAmountColumn() As DataColumn
            Get
                Return Me.columnNetDistAmount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DistMethodColumn() As DataColumn
            Get
                Return Me.columnDistMethod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrnEventTrxIDColumn() As DataColumn
            Get
                Return Me.columnqTrnEventTrxID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFEventIDColumn() As DataColumn
            Get
                Return Me.columnqUTFEventID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundNameColumn() As DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property
        
        ''' <summary>
        ''' Count simply forwards Rows.Count. Browsable(false) keeps it out of designer property
        ''' grids.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The indexer casts the base row to the typed row. An index outside 0 to Count - 1 raises
        ''' the base collection's IndexOutOfRangeException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_tmpUTFDailyIncomeDistTrnGetDataRow
            Get
                Return CType(Me.Rows(index),sp_tmpUTFDailyIncomeDistTrnGetDataRow)
            End Get
        End Property
        
        ''' <summary>
        ''' All four events share one handler type carrying a typed row; the code that raises them
        ''' is not in this file.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_tmpUTFDailyIncomeDistTrnGetDataRowChanging As sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_tmpUTFDailyIncomeDistTrnGetDataRowChanged As sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_tmpUTFDailyIncomeDistTrnGetDataRowDeleting As sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_tmpUTFDailyIncomeDistTrnGetDataRowDeleted As sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built elsewhere. Rows.Add raises an ArgumentException if the row already
        ''' belongs to this or another table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_tmpUTFDailyIncomeDistTrnGetDataRow(ByVal row As sp_tmpUTFDailyIncomeDistTrnGetDataRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The values are matched to columns purely by position, so the parameter order must stay
        ''' aligned with the table's column order. For example, qDistTrnID fills column 0 and
        ''' FundName fills column 23.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_tmpUTFDailyIncomeDistTrnGetDataRow( _
                    ByVal qDistTrnID As String,  _
                    ByVal qFIDEventID As String,  _
                    ByVal qMasterID As String,  _
                    ByVal ExDate As Date,  _
                    ByVal qStockCode As String,  _
                    ByVal qFundCode As String,  _
                    ByVal Units As Decimal,  _
                    ByVal TotalDistribution As Decimal,  _
                    ByVal DividendEqualization As Decimal,  _
                    ByVal TaxableIncome As Decimal,  _
                    ByVal LocalTaxation As Decimal,  _
                    ByVal ForeignTaxation As Decimal,  _
                    ByVal NonAllowableExp As Decimal,  _
                    ByVal NonTaxableInc As Decimal,  _
                    ByVal WTHTaxAmt As Decimal,  _
                    ByVal NetDistAmount As Decimal,  _
                    ByVal DistMethod As String,  _
                    ByVal qTrnEventTrxID As String,  _
                    ByVal qUTFEventID As String,  _
                    ByVal Status As String,  _
                    ByVal Remarks As String,  _
                    ByVal KeyInBy As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal FundName As String) As sp_tmpUTFDailyIncomeDistTrnGetDataRow
            ' NewRow creates a detached row that already carries this table's schema and default
            ' values, but it is not part of Rows yet.
            Dim rowsp_tmpUTFDailyIncomeDistTrnGetDataRow As sp_tmpUTFDailyIncomeDistTrnGetDataRow = CType(Me.NewRow,sp_tmpUTFDailyIncomeDistTrnGetDataRow)
            ' The array holds 24 values, one for each column exposed by the properties above.
            ' Setting ItemArray with more values than there are columns raises an
            ' ArgumentException.
            Dim columnValuesArray() As Object = New Object() {qDistTrnID, qFIDEventID, qMasterID, ExDate, qStockCode, qFundCode, Units, TotalDistribution, DividendEqualization, TaxableIncome, LocalTaxation, ForeignTaxation, NonAllowableExp, NonTaxableInc, WTHTaxAmt, NetDistAmount, DistMethod, qTrnEventTrxID, qUTFEventID, Status, Remarks, KeyInBy, KeyInDate, FundName}
            rowsp_tmpUTFDailyIncomeDistTrnGetDataRow.ItemArray = columnValuesArray
            ' The row joins the table only here, so constraint checks such as a unique key run at
            ' this point rather than when ItemArray is set.
            Me.Rows.Add(rowsp_tmpUTFDailyIncomeDistTrnGetDataRow)
            Return rowsp_tmpUTFDailyIncomeDistTrnGetDataRow
        End Function
        
        ''' <summary>
        ''' Passes a single key value to Rows.Find, which searches the table's primary key. It
        ''' returns Nothing when no row matches and raises MissingPrimaryKeyException when the table
        ''' has no primary key.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqDistTrnID(ByVal qDistTrnID As String) As sp_tmpUTFDailyIncomeDistTrnGetDataRow
            Return CType(Me.Rows.Find(New Object() {qDistTrnID}),sp_tmpUTFDailyIncomeDistTrnGetDataRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies structure but not rows. It builds the copy through CreateInstance,
        ''' which is why the cast to the typed table succeeds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As sp_tmpUTFDailyIncomeDistTrnGetDataDataTable = CType(MyBase.Clone,sp_tmpUTFDailyIncomeDistTrnGetDataDataTable)
            ' InitVars re-points the clone's cached fields at the clone's own columns, so its
            ' typed properties do not return columns of a different table.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' CreateInstance is the hook that base copy operations use to produce an instance of this
        ''' typed class rather than a plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New sp_tmpUTFDailyIncomeDistTrnGetDataDataTable()
        End Function
        
        ''' <summary>
        ''' InitVars looks up each column by name, and the lookup yields Nothing for a name that is
        ''' not present. It must run again whenever the Columns collection is rebuilt, as the
        ''' deserialization constructor and Clone both do.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
