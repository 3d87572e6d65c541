' Defines part of the DsProGenBo dataset: the XML schema hook for
' sp_CheckPendingSettlementDataTable, and a typed seven-column table,
' _SELDALIX_GenerateEODTrialBalanceDataTable, holding fund, account type, currency, short GL code,
' description and debit and credit amounts. The public constructor builds the columns through
' InitClass, and the column fields always point at the live columns. After cloning or
' deserialization, InitVars rebinds those fields by column name. NewRowFromBuilder makes every row
' created through NewRow a _SELDALIX_GenerateEODTrialBalanceRow, so the casts in Item and the Add
' and New helpers hold. Base row events are re-raised as typed events after the base handlers run.
Option Strict Off
Option Explicit On

Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_CheckPendingSettlementDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_CheckPendingSettlementRow)
        
        ''' <summary>
        ''' Returns an XML schema type for the table: a sequence of any XSD-namespace elements (zero
        ''' to unbounded) and at least one diffgram element, both processed laxly, plus fixed
        ''' "namespace" and "tableTypeName" attributes. As a side effect, it registers the whole
        ''' dataset schema in xs unless xs already holds a schema for that target namespace that is
        ''' byte-for-byte identical. This keeps repeated calls from adding duplicates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is made only to read its Namespace and its serializable
            ' schema; it is not otherwise used.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs is left at its default of 1, so exactly one diffgram element is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_CheckPendingSettlementDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs has no schema for this namespace, the comparison is skipped and the schema
            ' is simply added at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1; each candidate schema from xs is
                    ' written into s2 and compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is cleared before each candidate so bytes from an earlier schema
                        ' cannot pad the length or leak into the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only schemas of equal serialized length can match. For example, with
                        ' both streams 100 bytes long, the inner loop reads pairs until a byte
                        ' differs or s1 reaches position 100.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already present. The type is returned without adding it, and the
                            ' Finally block still closes both streams.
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
            ' Reached when no identical schema was found, including when xs held other schemas
            ' under the same namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _SELDALIX_GenerateEODTrialBalanceDataTable
        Inherits Global.System.Data.TypedTableBase(Of _SELDALIX_GenerateEODTrialBalanceRow)
        
        ''' <summary>
        ''' Column fields are assigned either by InitClass when the table is built or by InitVars
        ''' after a clone or deserialization. The column properties below return them unchanged.
        ''' </summary>
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqAssetAccType As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnShortGL As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnDebitAmt As Global.System.Data.DataColumn
        
        Private columnCreditAmt As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name uses a hyphen, unlike the class name. BeginInit and EndInit bracket
        ''' InitClass so the column and constraint setup is applied as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SELDALIX-GenerateEODTrialBalance"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but creates no columns, so the column
        ''' fields stay unset here. CaseSensitive, Locale and Namespace are copied only when they
        ''' differ from the source's dataset, so matching values keep following the dataset. The
        ''' source table must belong to a DataSet, since table.DataSet is read without a check.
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
        ''' The base constructor restores columns and rows from the serialized data. InitVars then
        ''' points the column fields at those restored columns, because InitClass is not run on this
        ''' path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the stored field. This is Nothing if InitVars ran on a
        ''' table lacking a column of that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAssetAccType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShortGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShortGL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DebitAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDebitAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreditAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditAmt
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count; Browsable(false) keeps it out of designer property lists.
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
        ''' Casting is safe for rows this table created, because NewRowFromBuilder always builds the
        ''' typed row class. An index outside 0 to Count-1 fails inside Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _SELDALIX_GenerateEODTrialBalanceRow
            Get
                Return CType(Me.Rows(index),_SELDALIX_GenerateEODTrialBalanceRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised by the OnRow* overrides below, each after the matching base
        ''' DataTable event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _SELDALIX_GenerateEODTrialBalanceRowChanging As _SELDALIX_GenerateEODTrialBalanceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _SELDALIX_GenerateEODTrialBalanceRowChanged As _SELDALIX_GenerateEODTrialBalanceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _SELDALIX_GenerateEODTrialBalanceRowDeleting As _SELDALIX_GenerateEODTrialBalanceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _SELDALIX_GenerateEODTrialBalanceRowDeleted As _SELDALIX_GenerateEODTrialBalanceRowChangeEventHandler
        
        ''' <summary>
        ''' The row must be detached and created by this table, for example through
        ''' New_SELDALIX_GenerateEODTrialBalanceRow; Rows.Add rejects rows belonging to another
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_SELDALIX_GenerateEODTrialBalanceRow(ByVal row As _SELDALIX_GenerateEODTrialBalanceRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one step. Values are placed by position, so their order must
        ''' match the column order in InitClass: qFundCode, qAssetAccType, qCurrencyCode, ShortGL,
        ''' Description, DebitAmt, CreditAmt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_SELDALIX_GenerateEODTrialBalanceRow(ByVal qFundCode As String, ByVal qAssetAccType As String, ByVal qCurrencyCode As String, ByVal ShortGL As String, ByVal Description As String, ByVal DebitAmt As Decimal, ByVal CreditAmt As Decimal) As _SELDALIX_GenerateEODTrialBalanceRow
            Dim rowSELDALIX_GenerateEODTrialBalanceRow As _SELDALIX_GenerateEODTrialBalanceRow = CType(Me.NewRow,_SELDALIX_GenerateEODTrialBalanceRow)
            Dim columnValuesArray() As Object = New Object() {qFundCode, qAssetAccType, qCurrencyCode, ShortGL, Description, DebitAmt, CreditAmt}
            ' Setting ItemArray enforces the column rules. A 16-character qFundCode exceeds
            ' MaxLength 15, and a Nothing fund, account type, currency or ShortGL violates
            ' AllowDBNull. Either throws before the row is added.
            rowSELDALIX_GenerateEODTrialBalanceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSELDALIX_GenerateEODTrialBalanceRow)
            Return rowSELDALIX_GenerateEODTrialBalanceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the new table through CreateInstance, so the cast to the
            ' typed class succeeds. InitVars then binds the clone's column fields to its own
            ' columns rather than to this table's.
            Dim cln As _SELDALIX_GenerateEODTrialBalanceDataTable = CType(MyBase.Clone,_SELDALIX_GenerateEODTrialBalanceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this whenever it needs an empty table of the same type, such as
        ''' during Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _SELDALIX_GenerateEODTrialBalanceDataTable()
        End Function
        
        ''' <summary>
        ''' Lookups are by name, so these strings must stay identical to the names used in
        ''' InitClass. A mismatch leaves the field Nothing without raising an error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnShortGL = MyBase.Columns("ShortGL")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnDebitAmt = MyBase.Columns("DebitAmt")
            Me.columnCreditAmt = MyBase.Columns("CreditAmt")
        End Sub
        
        ''' <summary>
        ''' The order of Columns.Add calls fixes each column's ItemArray position, which
        ''' Add_SELDALIX_GenerateEODTrialBalanceRow relies on. The constraints are applied after all
        ''' columns exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqAssetAccType = New Global.System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetAccType)
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnShortGL = New Global.System.Data.DataColumn("ShortGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShortGL)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnDebitAmt = New Global.System.Data.DataColumn("DebitAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebitAmt)
            Me.columnCreditAmt = New Global.System.Data.DataColumn("CreditAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditAmt)
            ' Every column except Description rejects DBNull. MaxLength limits the strings to 15
            ' characters for the fund code, 3 for account type and currency, and 6 for ShortGL.
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqAssetAccType.AllowDBNull = false
            Me.columnqAssetAccType.MaxLength = 3
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnShortGL.AllowDBNull = false
            Me.columnShortGL.MaxLength = 6
            ' Description is the only column left nullable, limited to 500 characters.
            Me.columnDescription.MaxLength = 500
            Me.columnDebitAmt.AllowDBNull = false
            Me.columnCreditAmt.AllowDBNull = false
            ' These extended properties record the table's variable name and its hyphenated
            ' user-facing name alongside the schema.
            Me.ExtendedProperties.Add("Generator_TableVarName", "_tableSELDALIX_GenerateEODTrialBalance")
            Me.ExtendedProperties.Add("Generator_UserTableName", "SELDALIX-GenerateEODTrialBalance")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New_SELDALIX_GenerateEODTrialBalanceRow() As _SELDALIX_GenerateEODTrialBalanceRow
            ' The row is not part of the table until it is passed to
            ' Add_SELDALIX_GenerateEODTrialBalanceRow.
            Return CType(Me.NewRow,_SELDALIX_GenerateEODTrialBalanceRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this, which is why every row from Me.NewRow can be cast to the
        ''' typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _SELDALIX_GenerateEODTrialBalanceRow(builder)
        End Function
        
        ''' <summary>
        ''' Lets the base class allocate arrays of the typed row class when it returns row
        ''' collections.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_SELDALIX_GenerateEODTrialBalanceRow)
        End Function
        
        ''' <summary>
        ''' Base handlers run first; the typed event is raised only if a handler is attached,
        ''' wrapping the same row and action in the typed event arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._SELDALIX_GenerateEODTrialBalanceRowChangedEvent) Is Nothing) Then
                RaiseEvent _SELDALIX_GenerateEODTrialBalanceRowChanged(Me, New _SELDALIX_GenerateEODTrialBalanceRowChangeEvent(CType(e.Row,_SELDALIX_GenerateEODTrialBalanceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change is committed, so a handler sees the proposed change; an
        ''' exception it throws stops the change from being applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._SELDALIX_GenerateEODTrialBalanceRowChangingEvent) Is Nothing) Then
                RaiseEvent _SELDALIX_GenerateEODTrialBalanceRowChanging(Me, New _SELDALIX_GenerateEODTrialBalanceRowChangeEvent(CType(e.Row,_SELDALIX_GenerateEODTrialBalanceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after deletion; the row's current values can no longer be read at this point,
        ''' only its original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._SELDALIX_GenerateEODTrialBalanceRowDeletedEvent) Is Nothing) Then
                RaiseEvent _SELDALIX_GenerateEODTrialBalanceRowDeleted(Me, New _SELDALIX_GenerateEODTrialBalanceRowChangeEvent(CType(e.Row,_SELDALIX_GenerateEODTrialBalanceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row is still intact, so a handler can still read its current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._SELDALIX_GenerateEODTrialBalanceRowDeletingEvent) Is Nothing) Then
                RaiseEvent _SELDALIX_GenerateEODTrialBalanceRowDeleting(Me, New _SELDALIX_GenerateEODTrialBalanceRowChangeEvent(CType(e.Row,_SELDALIX_GenerateEODTrialBalanceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row outright rather than marking it Deleted. Unlike Delete, it
        ''' leaves no pending deletion behind for the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove_SELDALIX_GenerateEODTrialBalanceRow(ByVal row As _SELDALIX_GenerateEODTrialBalanceRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
