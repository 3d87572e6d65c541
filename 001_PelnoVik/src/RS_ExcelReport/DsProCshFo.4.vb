' Defines two nested tables of the DsProCshFo DataSet: an XML schema provider for
' FoCshProposeTrnDataTable, and the full _FoCshBankDetailDataTable with fourteen typed columns
' whose primary key is the pair of fund code and currency code. A new _FoCshBankDetailDataTable
' builds its columns and key in InitClass, inside a BeginInit/EndInit bracket. Deserialized and
' cloned tables instead run InitVars, which looks up the existing columns by name and stores them
' in the private fields. The four row events are raised as typed events only after the base
' DataTable handlers have run, and only when a listener is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProCshFo
        Inherits DataSet
        
        Partial Public Class FoCshProposeTrnDataTable
            Inherits TypedTableBase(Of FoCshProposeTrnRow)
            
            ''' <summary>
            ''' Supplies the XML schema type for this table. The type is a sequence of elements from
            ''' any namespace: zero or more from the XSD namespace, then at least one diffgram
            ''' element. Two fixed attributes record the dataset namespace and the table type name.
            ''' As a side effect, the dataset's own schema is added to xs unless xs already holds a
            ''' schema with identical serialized bytes.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                ' A new dataset instance is created only so that its Namespace and its
                ' serializable schema can be read. It is not returned or kept.
                Dim ds As DsProCshFo = New DsProCshFo()
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the XSD-namespace wildcard
                ' appear any number of times, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram wildcard must appear at least once. MaxOccurs is left at its
                ' default.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value binds the table's XML to the namespace of DsProCshFo, so the
                ' table's schema tracks any change to the dataset namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoCshProposeTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This schema is what gets compared against xs and, when no identical copy is
                ' found, added to it.
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A duplicate check is needed only when xs already has a schema for this target
                ' namespace. Otherwise control falls straight through to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the dataset schema and s2 holds each candidate in turn. Both are
                    ' in-memory buffers closed in the Finally block.
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once, before the loop, so every
                        ' candidate is compared against the same bytes.
                        dsSchema.Write(s1)
                        ' Several schemas can share one target namespace in an XmlSchemaSet, so
                        ' each of them is tested.
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' Truncating s2 lets one stream be reused for every candidate without
                            ' leftover bytes from a longer earlier schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte scan for schemas that cannot
                            ' match. Both positions are then rewound, because Write left them at
                            ' the end.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per step and stops at the first
                                ' mismatch or at the end of s1. For example, two 500-byte streams
                                ' that first differ at index 10 stop with s1.Position at 11, not
                                ' 500, so that candidate is rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 was consumed to its end only if every byte matched. In that
                                ' case the identical schema is already in xs, and the type is
                                ' returned without adding a second copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path: the early
                        ' Return, normal completion, or an exception from Write or the enumerator.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for this namespace, or has only schemas whose
                ' bytes differ from the dataset schema. In either case the dataset schema is
                ' added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _FoCshBankDetailDataTable
            Inherits TypedTableBase(Of _FoCshBankDetailRow)
            
            ''' <summary>
            ''' Each column field is set either by InitClass, for a newly constructed table, or by
            ''' InitVars, after deserialization or cloning. The public column properties simply
            ''' return these fields.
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
            
            ''' <summary>
            ''' Sets the table name, then builds the columns and the key between BeginInit and
            ''' EndInit, so the schema is completed as one initialization step.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_FoCshBankDetail"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, so two different CultureInfo objects with
                ' the same culture name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no comparison against the
                ' DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the column object for direct use, for example in expressions or lookups. The
            ''' value is Nothing if neither InitClass nor InitVars has run.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AdditionalCashColumn() As DataColumn
                Get
                    Return Me.columnAdditionalCash
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActualBankBalanceColumn() As DataColumn
                Get
                    Return Me.columnActualBankBalance
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLBankBalanceColumn() As DataColumn
                Get
                    Return Me.columnGLBankBalance
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EffectiveBankBalanceColumn() As DataColumn
                Get
                    Return Me.columnEffectiveBankBalance
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InflowColumn() As DataColumn
                Get
                    Return Me.columnInflow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OutflowColumn() As DataColumn
                Get
                    Return Me.columnOutflow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashAvailableColumn() As DataColumn
                Get
                    Return Me.columnCashAvailable
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapitalInOutColumn() As DataColumn
                Get
                    Return Me.columnCapitalInOut
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PlaceFlagColumn() As DataColumn
                Get
                    Return Me.columnPlaceFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadedFlagColumn() As DataColumn
                Get
                    Return Me.columnUploadedFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count. The Browsable(false) attribute hides it from property
            ''' grids.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the base row to the typed row. The cast holds because NewRowFromBuilder makes
            ''' this table create _FoCshBankDetailRow instances. An index outside 0 to Count-1
            ''' throws from the Rows collection.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _FoCshBankDetailRow
                Get
                    Return CType(Me.Rows(index),_FoCshBankDetailRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events below are raised from the OnRowChanging, OnRowChanged,
            ''' OnRowDeleting and OnRowDeleted overrides, each after the base handler has run.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _FoCshBankDetailRowChanging As _FoCshBankDetailRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _FoCshBankDetailRowChanged As _FoCshBankDetailRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _FoCshBankDetailRowDeleting As _FoCshBankDetailRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _FoCshBankDetailRowDeleted As _FoCshBankDetailRowChangeEventHandler
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_FoCshBankDetailRow(ByVal row As _FoCshBankDetailRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row, fills all fourteen columns in one ItemArray assignment, and adds it
            ''' to the table. The argument order must match the order in which InitClass adds the
            ''' columns. The non-null, MaxLength and unique-pair rules from InitClass apply, so an
            ''' existing fund and currency pair makes the add fail.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_FoCshBankDetailRow( _
                        ByVal qFundCode As String,  _
                        ByVal qCurrencyCode As String,  _
                        ByVal AdditionalCash As Decimal,  _
                        ByVal ActualBankBalance As Decimal,  _
                        ByVal GLBankBalance As Decimal,  _
                        ByVal EffectiveBankBalance As Decimal,  _
                        ByVal Inflow As Decimal,  _
                        ByVal Outflow As Decimal,  _
                        ByVal CashAvailable As Decimal,  _
                        ByVal CapitalInOut As Decimal,  _
                        ByVal PlaceFlag As String,  _
                        ByVal UploadedFlag As String,  _
                        ByVal KeyInBy As String,  _
                        ByVal KeyInDate As Date) As _FoCshBankDetailRow
                Dim row_FoCshBankDetailRow As _FoCshBankDetailRow = CType(Me.NewRow,_FoCshBankDetailRow)
                ' The array positions map to columns by index: position 0 is qFundCode and
                ' position 13 is KeyInDate. Reordering either this array or the columns in
                ' InitClass would put values into the wrong columns.
                Dim columnValuesArray() As Object = New Object() {qFundCode, qCurrencyCode, AdditionalCash, ActualBankBalance, GLBankBalance, EffectiveBankBalance, Inflow, Outflow, CashAvailable, CapitalInOut, PlaceFlag, UploadedFlag, KeyInBy, KeyInDate}
                row_FoCshBankDetailRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_FoCshBankDetailRow)
                Return row_FoCshBankDetailRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCodeqCurrencyCode(ByVal qFundCode As String, ByVal qCurrencyCode As String) As _FoCshBankDetailRow
                ' Rows.Find searches the primary key set in InitClass. The values must be given in
                ' key order, fund code then currency code. The result is Nothing when no row has
                ' that pair.
                Return CType(Me.Rows.Find(New Object() {qFundCode, qCurrencyCode}),_FoCshBankDetailRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As _FoCshBankDetailDataTable = CType(MyBase.Clone,_FoCshBankDetailDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Used by the base DataTable whenever it needs a new empty table of this same
                ' type, as Clone does.
                Return New _FoCshBankDetailDataTable()
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnAdditionalCash = New DataColumn("AdditionalCash", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAdditionalCash)
                Me.columnActualBankBalance = New DataColumn("ActualBankBalance", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnActualBankBalance)
                Me.columnGLBankBalance = New DataColumn("GLBankBalance", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnGLBankBalance)
                Me.columnEffectiveBankBalance = New DataColumn("EffectiveBankBalance", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnEffectiveBankBalance)
                Me.columnInflow = New DataColumn("Inflow", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnInflow)
                Me.columnOutflow = New DataColumn("Outflow", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOutflow)
                Me.columnCashAvailable = New DataColumn("CashAvailable", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCashAvailable)
                Me.columnCapitalInOut = New DataColumn("CapitalInOut", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCapitalInOut)
                Me.columnPlaceFlag = New DataColumn("PlaceFlag", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPlaceFlag)
                Me.columnUploadedFlag = New DataColumn("UploadedFlag", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadedFlag)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' Passing True makes the unique constraint on fund code and currency code the
                ' table's primary key. FindByqFundCodeqCurrencyCode depends on this key, and a
                ' duplicate pair cannot be added.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode, Me.columnqCurrencyCode}, true))
                ' Every column rejects DBNull. A row must therefore have all fourteen values set
                ' before it can be added.
                Me.columnqFundCode.AllowDBNull = false
                ' MaxLength limits apply to the string columns only: 15 characters for fund code,
                ' 3 for currency code, 15 for the place flag, 1 for the uploaded flag and 25 for
                ' KeyInBy. Longer values are rejected when they are set.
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
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_FoCshBankDetailRow() As _FoCshBankDetailRow
                ' The new row is typed but detached. It joins the table only through
                ' Add_FoCshBankDetailRow(row) or Rows.Add.
                Return CType(Me.NewRow,_FoCshBankDetailRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Makes NewRow and every other internal row creation produce typed rows. The casts
                ' in Item, the Add methods and the event overrides all depend on this.
                Return New _FoCshBankDetailRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(_FoCshBankDetailRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first. The typed event arguments are built only when a
                ' listener is attached to the Changed event.
                MyBase.OnRowChanged(e)
                If (Not (Me._FoCshBankDetailRowChangedEvent) Is Nothing) Then
                    RaiseEvent _FoCshBankDetailRowChanged(Me, New _FoCshBankDetailRowChangeEvent(CType(e.Row,_FoCshBankDetailRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Raised before a change is committed, with the same typed wrapping as the Changed
                ' event.
                MyBase.OnRowChanging(e)
                If (Not (Me._FoCshBankDetailRowChangingEvent) Is Nothing) Then
                    RaiseEvent _FoCshBankDetailRowChanging(Me, New _FoCshBankDetailRowChangeEvent(CType(e.Row,_FoCshBankDetailRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Raised after a row is deleted. The row passed in the event is the deleted row
                ' itself.
                MyBase.OnRowDeleted(e)
                If (Not (Me._FoCshBankDetailRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _FoCshBankDetailRowDeleted(Me, New _FoCshBankDetailRowChangeEvent(CType(e.Row,_FoCshBankDetailRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Runs the base handler first, then raises the typed Deleting event, but only when
                ' something is subscribed to it.
                MyBase.OnRowDeleting(e)
                If (Not (Me._FoCshBankDetailRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _FoCshBankDetailRowDeleting(Me, New _FoCshBankDetailRowChangeEvent(CType(e.Row,_FoCshBankDetailRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_FoCshBankDetailRow(ByVal row As _FoCshBankDetailRow)
                ' Rows.Remove takes the row out of the table at once. Unlike Delete, it leaves no
                ' Deleted row for a later AcceptChanges or update.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
