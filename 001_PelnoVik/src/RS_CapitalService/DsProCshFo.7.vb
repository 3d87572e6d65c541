' Defines strongly typed tables for the DsProCshFo DataSet: an XML schema provider for
' FoCshProposeTrnDataTable and the full _FoCshBankDetailDataTable, whose rows hold fund and
' currency codes, decimal balances and flows, flags, and who entered them and when. The
' parameterless constructor builds the fourteen columns and the fund-plus-currency primary key in
' InitClass. The deserializing constructor and Clone instead call InitVars, which looks up the
' existing columns by name and refills the cached column fields. Rows are created, added, found
' and removed through typed wrappers over the base Rows collection, and each base row event is
' passed on as a typed event carrying the row and its action.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_CapitalService
Partial Public Class DsProCshFo
    Inherits DataSet
    
    Partial Public Class FoCshProposeTrnDataTable
        Inherits TypedTableBase(Of FoCshProposeTrnRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used here only to read its Namespace and its
            ' serializable schema.
            Dim ds As DsProCshFo = New DsProCshFo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets any number of XML Schema elements
            ' appear, including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard accepts diffgram content; MinOccurs 1 makes it required, and
            ' MaxOccurs keeps its default of one.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fixed value means a reader of this type can only see this DataSet's namespace in
            ' the attribute.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FoCshProposeTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison is needed only when xs already has something under this target namespace;
            ' otherwise control goes straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1, and every candidate already
                    ' in xs is compared against those bytes.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = Ctype(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is cut back to zero length for each candidate, so bytes from an
                        ' earlier, longer schema cannot remain at its end.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length check screens out candidates cheaply; for example, 4,210 bytes
                        ' against 4,198 skips the byte loop entirely.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from each stream and keeps going while s1
                            ' still has bytes and the two bytes just read are equal; the body is
                            ' empty because ReadByte itself moves both positions forward.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the schema already in
                            ' xs is reused and the type returns without calling Add.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, whether that is the
                    ' early Return on a match, a normal fall-through or an exception thrown while
                    ' writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent from xs or no candidate matched, so the DataSet
            ' schema is registered before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _FoCshBankDetailDataTable
        Inherits TypedTableBase(Of _FoCshBankDetailRow)
        
        ''' <summary>
        ''' Cached column references. InitClass sets them when it creates the columns, and InitVars
        ''' resets them by name when the columns already exist; the typed properties and row
        ''' accessors read them.
        ''' </summary>
        Private columnqFundCode As DataColumn
        
        Private columnqCurrencyCode As DataColumn
        
        Private columnAdditionalCash As DataColumn
        
        Private columnActualBankBalance As DataColumn
        
        Private columnGLBankBalance As DataColumn
        
        Private columnEffectiveBankBalance As DataColumn
        
        Private columnInflow As DataColumn
        
        Private columnOutflow As DataColumn
        
        Private columnCashAvailable As DataColumn
        
        Private columnCapitalInOut As DataColumn
        
        Private columnPlaceFlag As DataColumn
        
        Private columnUploadedFlag As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The base constructor runs first, then the table name is set, then the columns are
            ' built between BeginInit and EndInit so the table is not treated as fully set up
            ' until InitClass has finished.
            MyBase.New
            Me.TableName = "_FoCshBankDetail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies only table-level settings from table and creates no columns, so the cached
            ' column fields stay empty until InitVars runs. It reads table.DataSet, so table must
            ' belong to a DataSet when passed in.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when table overrides its
            ' DataSet's value; a value that matches the DataSet is left to be inherited rather
            ' than fixed on this table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString form, so two cultures with the same name
            ' count as equal.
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
            ' The base constructor restores the columns from the serialized data; InitVars then
            ' binds the cached fields to those restored columns, because InitClass does not run on
            ' this path.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AdditionalCashColumn() As DataColumn
            Get
                Return Me.columnAdditionalCash
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActualBankBalanceColumn() As DataColumn
            Get
                Return Me.columnActualBankBalance
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLBankBalanceColumn() As DataColumn
            Get
                Return Me.columnGLBankBalance
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EffectiveBankBalanceColumn() As DataColumn
            Get
                Return Me.columnEffectiveBankBalance
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InflowColumn() As DataColumn
            Get
                Return Me.columnInflow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OutflowColumn() As DataColumn
            Get
                Return Me.columnOutflow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CashAvailableColumn() As DataColumn
            Get
                Return Me.columnCashAvailable
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CapitalInOutColumn() As DataColumn
            Get
                Return Me.columnCapitalInOut
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PlaceFlagColumn() As DataColumn
            Get
                Return Me.columnPlaceFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UploadedFlagColumn() As DataColumn
            Get
                Return Me.columnUploadedFlag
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
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, which includes rows marked deleted but not yet
                ' accepted; rows only created with New_FoCshBankDetailRow and not yet added are
                ' excluded.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _FoCshBankDetailRow
            Get
                ' Indexes Rows by position and casts to the typed row; an index outside 0 to
                ' Count-1 fails in the Rows collection.
                Return CType(Me.Rows(index),_FoCshBankDetailRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events; the four OnRow overrides below raise them.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _FoCshBankDetailRowChanging As _FoCshBankDetailRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _FoCshBankDetailRowChanged As _FoCshBankDetailRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _FoCshBankDetailRowDeleting As _FoCshBankDetailRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _FoCshBankDetailRowDeleted As _FoCshBankDetailRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_FoCshBankDetailRow(ByVal row As _FoCshBankDetailRow)
            ' Adds a row that already exists; it should come from New_FoCshBankDetailRow on this
            ' table, because the Rows collection rejects a row that belongs to another table.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_FoCshBankDetailRow(ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal AdditionalCash As Decimal, ByVal ActualBankBalance As Decimal, ByVal GLBankBalance As Decimal, ByVal EffectiveBankBalance As Decimal, ByVal Inflow As Decimal, ByVal Outflow As Decimal, ByVal CashAvailable As Decimal, ByVal CapitalInOut As Decimal, ByVal PlaceFlag As String, ByVal UploadedFlag As String, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _FoCshBankDetailRow
            Dim row0 As _FoCshBankDetailRow = CType(Me.NewRow,_FoCshBankDetailRow)
            ' ItemArray assigns by position, so this array order must match the column order in
            ' InitClass: qFundCode goes to column 0, qCurrencyCode to 1, AdditionalCash to 2 and
            ' so on, with KeyInDate in column 13.
            Dim columnValuesArray() As Object = New Object() {qFundCode, qCurrencyCode, AdditionalCash, ActualBankBalance, GLBankBalance, EffectiveBankBalance, Inflow, Outflow, CashAvailable, CapitalInOut, PlaceFlag, UploadedFlag, KeyInBy, KeyInDate}
            row0.ItemArray = columnValuesArray
            ' The table checks its column rules and the unique key here, so adding a second row
            ' with a fund and currency pair already present fails and does not return a row.
            Me.Rows.Add(row0)
            Return row0
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundCodeqCurrencyCode(ByVal qFundCode As String, ByVal qCurrencyCode As String) As _FoCshBankDetailRow
            ' Rows.Find searches the primary key set in InitClass, so the values must come in key
            ' order, fund code and then currency code. Nothing is returned when no row has that
            ' pair.
            Return CType(Me.Rows.Find(New Object() {qFundCode, qCurrencyCode}),_FoCshBankDetailRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the structure but not the rows into a new instance; InitVars
            ' then binds the clone's cached fields to the clone's own columns by name, so its
            ' accessors do not point at this table's columns.
            Dim cln As _FoCshBankDetailDataTable = CType(MyBase.Clone,_FoCshBankDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this when it needs a new table of the same kind, for example
            ' during Clone, so the copy is a _FoCshBankDetailDataTable and not a plain DataTable.
            Return New _FoCshBankDetailDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by exact column name; a name missing from Columns leaves that field
            ' as Nothing, and the matching property then returns Nothing.
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnAdditionalCash = MyBase.Columns("AdditionalCash")
            Me.columnActualBankBalance = MyBase.Columns("ActualBankBalance")
            Me.columnGLBankBalance = MyBase.Columns("GLBankBalance")
            Me.columnEffectiveBankBalance = MyBase.Columns("EffectiveBankBalance")
            Me.columnInflow = MyBase.Columns("Inflow")
            Me.columnOutflow = MyBase.Columns("Outflow")
            Me.columnCashAvailable = MyBase.Columns("CashAvailable")
            Me.columnCapitalInOut = MyBase.Columns("CapitalInOut")
            Me.columnPlaceFlag = MyBase.Columns("PlaceFlag")
            Me.columnUploadedFlag = MyBase.Columns("UploadedFlag")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order the typed Add overload expects for its values array,
            ' and the column names are the keys InitVars later uses to find them.
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnAdditionalCash = New DataColumn("AdditionalCash", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditionalCash)
            Me.columnActualBankBalance = New DataColumn("ActualBankBalance", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualBankBalance)
            Me.columnGLBankBalance = New DataColumn("GLBankBalance", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLBankBalance)
            Me.columnEffectiveBankBalance = New DataColumn("EffectiveBankBalance", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffectiveBankBalance)
            Me.columnInflow = New DataColumn("Inflow", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInflow)
            Me.columnOutflow = New DataColumn("Outflow", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutflow)
            Me.columnCashAvailable = New DataColumn("CashAvailable", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashAvailable)
            Me.columnCapitalInOut = New DataColumn("CapitalInOut", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapitalInOut)
            Me.columnPlaceFlag = New DataColumn("PlaceFlag", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceFlag)
            Me.columnUploadedFlag = New DataColumn("UploadedFlag", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploadedFlag)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' The final True makes this unique constraint on fund code plus currency code the
            ' table's primary key, which is what FindByqFundCodeqCurrencyCode and the duplicate
            ' check on Add rely on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode, Me.columnqCurrencyCode}, true))
            ' All fourteen columns reject DBNull. The string limits are 15 characters for the fund
            ' code, 3 for the currency code, 15 for PlaceFlag, 1 for UploadedFlag and 25 for
            ' KeyInBy, so for example a four-letter currency code is refused.
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnAdditionalCash.AllowDBNull = false
            Me.columnActualBankBalance.AllowDBNull = false
            Me.columnGLBankBalance.AllowDBNull = false
            Me.columnEffectiveBankBalance.AllowDBNull = false
            Me.columnInflow.AllowDBNull = false
            Me.columnOutflow.AllowDBNull = false
            Me.columnCashAvailable.AllowDBNull = false
            Me.columnCapitalInOut.AllowDBNull = false
            Me.columnPlaceFlag.AllowDBNull = false
            Me.columnPlaceFlag.MaxLength = 15
            Me.columnUploadedFlag.AllowDBNull = false
            Me.columnUploadedFlag.MaxLength = 1
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 25
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_FoCshBankDetailRow() As _FoCshBankDetailRow
            ' Produces a detached row with this table's schema; it is not in Rows and is not
            ' counted until it is passed to Add_FoCshBankDetailRow.
            Return CType(Me.NewRow,_FoCshBankDetailRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow calls this through the base class, which is why the rows it returns can be
            ' cast to _FoCshBankDetailRow.
            Return New _FoCshBankDetailRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type this table holds, matching the type
            ' NewRowFromBuilder creates.
            Return GetType(_FoCshBankDetailRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so handlers of the base RowChanged event are called
            ' before the typed event; the typed event is raised only when at least one handler is
            ' attached, and it carries the cast row and the original action.
            MyBase.OnRowChanged(e)
            If (Not (Me._FoCshBankDetailRowChangedEvent) Is Nothing) Then
                RaiseEvent _FoCshBankDetailRowChanged(Me, New _FoCshBankDetailRowChangeEvent(CType(e.Row,_FoCshBankDetailRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Same order as OnRowChanged: base first, then the typed Changing event, only when a
            ' handler is attached.
            MyBase.OnRowChanging(e)
            If (Not (Me._FoCshBankDetailRowChangingEvent) Is Nothing) Then
                RaiseEvent _FoCshBankDetailRowChanging(Me, New _FoCshBankDetailRowChangeEvent(CType(e.Row,_FoCshBankDetailRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after the base deletion handling; the row passed is the one just marked
            ' deleted.
            MyBase.OnRowDeleted(e)
            If (Not (Me._FoCshBankDetailRowDeletedEvent) Is Nothing) Then
                RaiseEvent _FoCshBankDetailRowDeleted(Me, New _FoCshBankDetailRowChangeEvent(CType(e.Row,_FoCshBankDetailRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Typed Deleting handlers run after the base ones and before the deletion completes,
            ' so an exception thrown there happens before the row is marked deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me._FoCshBankDetailRowDeletingEvent) Is Nothing) Then
                RaiseEvent _FoCshBankDetailRowDeleting(Me, New _FoCshBankDetailRowChangeEvent(CType(e.Row,_FoCshBankDetailRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_FoCshBankDetailRow(ByVal row As _FoCshBankDetailRow)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' deleted, so no Deleted row state is left for later change tracking.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
