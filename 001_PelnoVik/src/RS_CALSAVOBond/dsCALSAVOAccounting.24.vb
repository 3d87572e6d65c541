' Defines two table pieces of a typed ADO.NET DataSet for accounting journals. The margin-interest
' table contributes a schema provider that describes itself for XML serialization and registers
' the dataset's schema in a schema set at most once. The fee-accrual table is a strongly typed
' DataTable of sixteen journal columns. InitClass builds those columns on a new table, and
' InitVars re-binds the cached column fields after cloning or deserialization. Typed rows come
' from the NewRowFromBuilder override, which lets the add methods, indexer and row-change events
' work with spCreateFeeAccrualJournalRow instead of plain DataRow.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOBond
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class spCreateMarginInterestJournalDataTable
            Inherits TypedTableBase(Of spCreateMarginInterestJournalRow)
            
            ''' <summary>
            ''' Used by XML serialization to describe the table. It builds a complex type with a
            ''' sequence and two fixed attributes. It then makes sure the whole dataset schema is
            ''' present in xs, adding it only when no byte-identical schema with the same target
            ''' namespace is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is created only to read its Namespace and its
                ' serializable schema; it is not returned or kept.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' The first wildcard accepts zero to unbounded elements from the XML Schema
                ' namespace, validated laxly, so an inline schema can precede the data.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one diffgram element; MaxOccurs is left at
                ' its default, so it means exactly one.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attribute values let a reader of the schema tell which dataset namespace
                ' and which table type the complex type stands for.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spCreateMarginInterestJournalDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison is only needed when xs already holds schemas for this target
                ' namespace; otherwise the code falls through and adds the schema directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the dataset schema serialized once, and s2 is reused for each
                    ' candidate schema in turn.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Every schema registered under the same target namespace is serialized
                        ' and compared byte for byte with the dataset schema.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes left over from a longer
                            ' earlier candidate out of the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot be identical, so the byte loop
                            ' runs only when lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams together, and the loop stops at
                                ' the end of s1 or just after the first unequal byte. Example: two
                                ' identical 100-byte streams end with Position 100 (a match); a
                                ' difference at byte 40 leaves Position 41, so the candidate is
                                ' skipped.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to Length means every byte matched; this test is
                                ' what tells a full match from a stop at a mismatch.
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already registered, so the method
                                    ' returns without calling xs.Add, which keeps a duplicate out
                                    ' of the set.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit path,
                        ' including the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or none matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spCreateFeeAccrualJournalDataTable
            Inherits TypedTableBase(Of spCreateFeeAccrualJournalRow)
            
            ''' <summary>
            ''' Each column field caches its DataColumn, so the typed accessors need no name lookup.
            ''' They are assigned by InitClass on a new table, or by InitVars after Clone or
            ''' deserialization; until then they are Nothing.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnAccDate As DataColumn
            
            Private columnAmount As DataColumn
            
            Private columnJouDesc As DataColumn
            
            Private columnDebitGL As DataColumn
            
            Private columnCreditGL As DataColumn
            
            Private columnDebitAssetAccType As DataColumn
            
            Private columnCreditAssetAccType As DataColumn
            
            Private columnJouFlag As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnqFeeType As DataColumn
            
            Private columnFeeTypeDesc As DataColumn
            
            Private columnDebitGLCode As DataColumn
            
            Private columnCreditGLCode As DataColumn
            
            Private columnBaseAmount As DataColumn
            
            Private columnBFBaseAmount As DataColumn
            
            ''' <summary>
            ''' Public constructor for an empty typed table. It names the table and builds its
            ''' columns between BeginInit and EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name must match the name the dataset and serialized data use for this
                ' table.
                Me.TableName = "spCreateFeeAccrualJournal"
                ' BeginInit and EndInit bracket column creation so the table is treated as
                ' initializing until InitClass has added every column.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing untyped table. table.DataSet is
            ''' dereferenced, so the source table must belong to a DataSet. No columns are created
            ''' and the column fields stay unset here, so InitVars must run once columns exist.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source differs from
                ' its dataset, so that otherwise this table keeps following the dataset's values.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString rather than by
                ' object reference.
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
            ''' Deserialization constructor. The base call rebuilds the columns from info, and
            ''' InitVars must follow it or every typed column property would return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached column for use in expressions, bindings or row access by column.
            ''' It is Nothing if neither InitClass nor InitVars has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As DataColumn
                Get
                    Return Me.columnAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property JouDescColumn() As DataColumn
                Get
                    Return Me.columnJouDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitGLColumn() As DataColumn
                Get
                    Return Me.columnDebitGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditGLColumn() As DataColumn
                Get
                    Return Me.columnCreditGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitAssetAccTypeColumn() As DataColumn
                Get
                    Return Me.columnDebitAssetAccType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditAssetAccTypeColumn() As DataColumn
                Get
                    Return Me.columnCreditAssetAccType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property JouFlagColumn() As DataColumn
                Get
                    Return Me.columnJouFlag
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
            Public ReadOnly Property qFeeTypeColumn() As DataColumn
                Get
                    Return Me.columnqFeeType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FeeTypeDescColumn() As DataColumn
                Get
                    Return Me.columnFeeTypeDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitGLCodeColumn() As DataColumn
                Get
                    Return Me.columnDebitGLCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditGLCodeColumn() As DataColumn
                Get
                    Return Me.columnCreditGLCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseAmountColumn() As DataColumn
                Get
                    Return Me.columnBaseAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BFBaseAmountColumn() As DataColumn
                Get
                    Return Me.columnBFBaseAmount
                End Get
            End Property
            
            ''' <summary>
            ''' Same as Rows.Count. Browsable(false) hides it from designer property grids.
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
            ''' Typed row indexer. An index outside 0 to Count-1 fails in Rows. The cast holds
            ''' because NewRowFromBuilder makes every row of this table a
            ''' spCreateFeeAccrualJournalRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spCreateFeeAccrualJournalRow
                Get
                    Return CType(Me.Rows(index),spCreateFeeAccrualJournalRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row events carry the typed row and the DataRowAction. Changing and Changed are
            ''' raised by the OnRowChanging and OnRowChanged overrides below.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualJournalRowChanging As spCreateFeeAccrualJournalRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualJournalRowChanged As spCreateFeeAccrualJournalRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualJournalRowDeleting As spCreateFeeAccrualJournalRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualJournalRowDeleted As spCreateFeeAccrualJournalRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built with NewspCreateFeeAccrualJournalRow. DataRowCollection.Add rejects
            ''' a row that already belongs to another table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspCreateFeeAccrualJournalRow(ByVal row As spCreateFeeAccrualJournalRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. Parameter order must match the column order
            ''' created in InitClass, because the values are assigned by position: index 0 is
            ''' qFundCode, index 8 is JouFlag as Short, and index 15 is BFBaseAmount.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspCreateFeeAccrualJournalRow(ByVal qFundCode As String, ByVal AccDate As Date, ByVal Amount As Decimal, ByVal JouDesc As String, ByVal DebitGL As String, ByVal CreditGL As String, ByVal DebitAssetAccType As String, ByVal CreditAssetAccType As String, ByVal JouFlag As Short, ByVal qCurrencyCode As String, ByVal qFeeType As String, ByVal FeeTypeDesc As String, ByVal DebitGLCode As String, ByVal CreditGLCode As String, ByVal BaseAmount As Decimal, ByVal BFBaseAmount As Decimal) As spCreateFeeAccrualJournalRow
                Dim rowspCreateFeeAccrualJournalRow As spCreateFeeAccrualJournalRow = CType(Me.NewRow,spCreateFeeAccrualJournalRow)
                ' Setting ItemArray applies column types and MaxLength limits. For example, a
                ' qFundCode longer than 15 characters makes the assignment fail before the row is
                ' added.
                Dim columnValuesArray() As Object = New Object() {qFundCode, AccDate, Amount, JouDesc, DebitGL, CreditGL, DebitAssetAccType, CreditAssetAccType, JouFlag, qCurrencyCode, qFeeType, FeeTypeDesc, DebitGLCode, CreditGLCode, BaseAmount, BFBaseAmount}
                rowspCreateFeeAccrualJournalRow.ItemArray = columnValuesArray
                ' The row is filled before it is added, so handlers of RowChanging and RowChanged
                ' see complete values with action Add.
                Me.Rows.Add(rowspCreateFeeAccrualJournalRow)
                Return rowspCreateFeeAccrualJournalRow
            End Function
            
            ''' <summary>
            ''' The base Clone creates the new table through CreateInstance and copies the columns.
            ''' InitVars then points the clone's cached fields at its own columns rather than
            ''' leaving them Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As spCreateFeeAccrualJournalDataTable = CType(MyBase.Clone,spCreateFeeAccrualJournalDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Returning the typed class makes Clone and Copy produce
            ''' spCreateFeeAccrualJournalDataTable instances rather than plain DataTables.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New spCreateFeeAccrualJournalDataTable()
            End Function
            
            ''' <summary>
            ''' Re-binds the cached fields by column name. A name missing from Columns leaves its
            ''' field Nothing, so names here must stay in step with InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnAmount = MyBase.Columns("Amount")
                Me.columnJouDesc = MyBase.Columns("JouDesc")
                Me.columnDebitGL = MyBase.Columns("DebitGL")
                Me.columnCreditGL = MyBase.Columns("CreditGL")
                Me.columnDebitAssetAccType = MyBase.Columns("DebitAssetAccType")
                Me.columnCreditAssetAccType = MyBase.Columns("CreditAssetAccType")
                Me.columnJouFlag = MyBase.Columns("JouFlag")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnqFeeType = MyBase.Columns("qFeeType")
                Me.columnFeeTypeDesc = MyBase.Columns("FeeTypeDesc")
                Me.columnDebitGLCode = MyBase.Columns("DebitGLCode")
                Me.columnCreditGLCode = MyBase.Columns("CreditGLCode")
                Me.columnBaseAmount = MyBase.Columns("BaseAmount")
                Me.columnBFBaseAmount = MyBase.Columns("BFBaseAmount")
            End Sub
            
            ''' <summary>
            ''' Creates the sixteen columns with their .NET types as elements in XML. The order in
            ''' which they are added is the positional order AddspCreateFeeAccrualJournalRow relies
            ''' on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnAmount = New DataColumn("Amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnJouDesc = New DataColumn("JouDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJouDesc)
                Me.columnDebitGL = New DataColumn("DebitGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitGL)
                Me.columnCreditGL = New DataColumn("CreditGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditGL)
                Me.columnDebitAssetAccType = New DataColumn("DebitAssetAccType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAssetAccType)
                Me.columnCreditAssetAccType = New DataColumn("CreditAssetAccType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAssetAccType)
                Me.columnJouFlag = New DataColumn("JouFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJouFlag)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnqFeeType = New DataColumn("qFeeType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFeeType)
                Me.columnFeeTypeDesc = New DataColumn("FeeTypeDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFeeTypeDesc)
                Me.columnDebitGLCode = New DataColumn("DebitGLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitGLCode)
                Me.columnCreditGLCode = New DataColumn("CreditGLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditGLCode)
                Me.columnBaseAmount = New DataColumn("BaseAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseAmount)
                Me.columnBFBaseAmount = New DataColumn("BFBaseAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFBaseAmount)
                ' MaxLength is set only on string columns. The date, Decimal and Short columns
                ' have no length limit. JouDesc uses Integer.MaxValue, so in practice it has no
                ' limit. For example, a six-character DebitGL is accepted and a seven-character
                ' one is rejected.
                Me.columnqFundCode.MaxLength = 15
                Me.columnJouDesc.MaxLength = 2147483647
                Me.columnDebitGL.MaxLength = 6
                Me.columnCreditGL.MaxLength = 6
                Me.columnDebitAssetAccType.MaxLength = 3
                Me.columnCreditAssetAccType.MaxLength = 3
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnqFeeType.MaxLength = 20
                Me.columnFeeTypeDesc.MaxLength = 50
                Me.columnDebitGLCode.MaxLength = 30
                Me.columnCreditGLCode.MaxLength = 30
            End Sub
            
            ''' <summary>
            ''' NewRow returns a detached row with this table's schema and default values. It
            ''' becomes part of the table only after it is passed to AddspCreateFeeAccrualJournalRow
            ''' or Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspCreateFeeAccrualJournalRow() As spCreateFeeAccrualJournalRow
                Return CType(Me.NewRow,spCreateFeeAccrualJournalRow)
            End Function
            
            ''' <summary>
            ''' Overriding this factory makes NewRow and row loading produce typed rows, which every
            ''' CType to spCreateFeeAccrualJournalRow in this class depends on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spCreateFeeAccrualJournalRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class as the row type of this table, in step with
            ''' NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spCreateFeeAccrualJournalRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so plain RowChanged subscribers are notified before the
            ''' typed event. The typed event is raised only when its backing delegate has
            ''' subscribers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spCreateFeeAccrualJournalRowChangedEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualJournalRowChanged(Me, New spCreateFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Same order for RowChanging: base first, then the typed event if anyone
                ' subscribed. An exception thrown by a handler propagates out of the pending
                ' change.
                MyBase.OnRowChanging(e)
                If (Not (Me.spCreateFeeAccrualJournalRowChangingEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualJournalRowChanging(Me, New spCreateFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
