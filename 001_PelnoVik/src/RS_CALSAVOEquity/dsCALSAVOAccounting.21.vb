' Supplies the XML schema logic and column plumbing for two typed tables nested in the
' dsCALSAVOAccounting DataSet. The margin-interest journal table's schema function builds a
' complex type that wraps XML Schema content and a diffgram element. It also registers the
' DataSet's own schema in a shared schema set, skipping the add when a byte-for-byte comparison
' finds the schema already there. The fee-accrual journal table defines sixteen typed columns and
' creates them in InitClass for new tables. InitVars re-binds the column fields after cloning or
' deserialization, while NewRowFromBuilder makes every row the typed row class and the row-change
' overrides re-raise typed events.
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_CALSAVOEquity
    
    Partial Public Class dsCALSAVOAccounting
        Inherits System.Data.DataSet
        
        Partial Public Class spCreateMarginInterestJournalDataTable
            Inherits System.Data.TypedTableBase(Of spCreateMarginInterestJournalRow)
            
            ''' <summary>
            ''' Builds the complex type that XML serialization uses for this table and, as a side
            ''' effect, makes sure xs contains the DataSet's schema. The type is a sequence of
            ''' optional XML Schema elements followed by a required diffgram element, plus two
            ''' attributes with fixed values. The same type object is returned whether or not the
            ''' schema had to be added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance supplies both the namespace for the fixed attribute
                ' and the serializable schema that is compared and registered below.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema part be absent or
                ' repeated without limit. Lax processing validates the content only where a
                ' matching schema is known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must appear at least once. MaxOccurs keeps its default of
                ' 1, so it may appear exactly once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value is taken from a fresh dsCALSAVOAccounting. Changing the dataset
                ' namespace therefore changes what both sides must agree on.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The table type name is written as a literal, so renaming the class leaves this
                ' string unchanged unless it is edited to match.
                attribute2.FixedValue = "spCreateMarginInterestJournalDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is needed only when xs already holds schemas under the DataSet's
                ' target namespace. Otherwise control falls through to the add at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1, and each candidate schema
                        ' is then serialized into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write lets one stream serve every
                            ' candidate. Without it, bytes left over from a longer earlier schema
                            ' would remain after a shorter one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are skipped without reading any bytes.
                            ' For example, a 1200-byte s1 against an 1180-byte candidate moves
                            ' straight on to the next schema.
                            If (s1.Length = s2.Length) Then
                                ' Both streams were left positioned at their ends by the writes,
                                ' so they are rewound before the byte comparison.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per step. The loop stops when s1
                                ' is exhausted or when the two bytes just read differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Ending with s1's position equal to its length counts as a match.
                                ' The function then returns without adding the schema a second
                                ' time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit path: the
                        ' early return, the end of the loop, or an exception thrown by a schema
                        ' Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema under the namespace or no candidate matched. The
                ' DataSet's schema is then registered before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spCreateFeeAccrualJournalDataTable
            Inherits System.Data.TypedTableBase(Of spCreateFeeAccrualJournalRow)
            
            ''' <summary>
            ''' Each column field caches a DataColumn of this table for the matching property
            ''' getter. InitClass sets the fields for new tables, and InitVars sets them after Clone
            ''' or deserialization.
            ''' </summary>
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnAccDate As System.Data.DataColumn
            
            Private columnAmount As System.Data.DataColumn
            
            Private columnJouDesc As System.Data.DataColumn
            
            Private columnDebitGL As System.Data.DataColumn
            
            Private columnCreditGL As System.Data.DataColumn
            
            Private columnDebitAssetAccType As System.Data.DataColumn
            
            Private columnCreditAssetAccType As System.Data.DataColumn
            
            Private columnJouFlag As System.Data.DataColumn
            
            Private columnqCurrencyCode As System.Data.DataColumn
            
            Private columnqFeeType As System.Data.DataColumn
            
            Private columnFeeTypeDesc As System.Data.DataColumn
            
            Private columnDebitGLCode As System.Data.DataColumn
            
            Private columnCreditGLCode As System.Data.DataColumn
            
            Private columnBaseAmount As System.Data.DataColumn
            
            Private columnBFBaseAmount As System.Data.DataColumn
            
            ''' <summary>
            ''' Names the table and creates its columns inside BeginInit and EndInit, so the column
            ''' additions are handled as one initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spCreateFeeAccrualJournal"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies the name, prefix and minimum capacity from table but creates no columns. The
            ''' source table must belong to a DataSet, because table.DataSet is read without a
            ''' check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when the source table
                ' overrides its DataSet's setting. Otherwise this table keeps inheriting the
                ' value.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name. For example, a table set to en-GB inside an en-US
                ' DataSet has its locale copied.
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
            ''' The base constructor restores columns and rows from info. InitVars must follow so
            ''' that the column fields point at the restored columns instead of staying Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the field set by InitClass or InitVars. After InitVars it is Nothing if no
            ''' column with that name existed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property JouDescColumn() As System.Data.DataColumn
                Get
                    Return Me.columnJouDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitGLColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDebitGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditGLColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCreditGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitAssetAccTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDebitAssetAccType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditAssetAccTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCreditAssetAccType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property JouFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnJouFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFeeTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFeeType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FeeTypeDescColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFeeTypeDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitGLCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDebitGLCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditGLCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCreditGLCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseAmountColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBaseAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BFBaseAmountColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBFBaseAmount
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count includes rows marked deleted that have not yet been accepted, so it can
            ''' exceed the number of live rows.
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
            ''' Casts the row at index to the typed row. An index outside 0 to Count minus 1 throws
            ''' from Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spCreateFeeAccrualJournalRow
                Get
                    Return CType(Me.Rows(index),spCreateFeeAccrualJournalRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging and OnRowChanged below, with the same row and action as
            ''' the base notification.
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
            ''' Adds a row that already exists. The row should come from
            ''' NewspCreateFeeAccrualJournalRow on this table, because Rows.Add rejects a row that
            ''' belongs to another table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspCreateFeeAccrualJournalRow(ByVal row As spCreateFeeAccrualJournalRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. The arguments must follow the column order
            ''' created in InitClass; JouFlag, for example, is the ninth value and a Short.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspCreateFeeAccrualJournalRow(ByVal qFundCode As String, ByVal AccDate As Date, ByVal Amount As Decimal, ByVal JouDesc As String, ByVal DebitGL As String, ByVal CreditGL As String, ByVal DebitAssetAccType As String, ByVal CreditAssetAccType As String, ByVal JouFlag As Short, ByVal qCurrencyCode As String, ByVal qFeeType As String, ByVal FeeTypeDesc As String, ByVal DebitGLCode As String, ByVal CreditGLCode As String, ByVal BaseAmount As Decimal, ByVal BFBaseAmount As Decimal) As spCreateFeeAccrualJournalRow
                Dim rowspCreateFeeAccrualJournalRow As spCreateFeeAccrualJournalRow = CType(Me.NewRow,spCreateFeeAccrualJournalRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, AccDate, Amount, JouDesc, DebitGL, CreditGL, DebitAssetAccType, CreditAssetAccType, JouFlag, qCurrencyCode, qFeeType, FeeTypeDesc, DebitGLCode, CreditGLCode, BaseAmount, BFBaseAmount}
                ' Assigning ItemArray before Add checks each value against its column's type and
                ' MaxLength while the row is still detached. For example, a seven-character
                ' DebitGL exceeds its limit of 6 and throws before the table changes.
                rowspCreateFeeAccrualJournalRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspCreateFeeAccrualJournalRow)
                Return rowspCreateFeeAccrualJournalRow
            End Function
            
            ''' <summary>
            ''' The base Clone creates the new table through CreateInstance and copies the schema
            ''' but not this instance's fields. InitVars re-binds the copy's column fields to its
            ''' own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As spCreateFeeAccrualJournalDataTable = CType(MyBase.Clone,spCreateFeeAccrualJournalDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base operations such as Clone produce this typed table instead of a plain
            ''' DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New spCreateFeeAccrualJournalDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name, so these names must match the ones in InitClass. A
            ''' mismatched name leaves the field Nothing and the property returns Nothing.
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
            ''' The order of the Columns.Add calls fixes the column ordinals that the ItemArray in
            ''' AddspCreateFeeAccrualJournalRow depends on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnAccDate = New System.Data.DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnAmount = New System.Data.DataColumn("Amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnJouDesc = New System.Data.DataColumn("JouDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJouDesc)
                Me.columnDebitGL = New System.Data.DataColumn("DebitGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitGL)
                Me.columnCreditGL = New System.Data.DataColumn("CreditGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditGL)
                Me.columnDebitAssetAccType = New System.Data.DataColumn("DebitAssetAccType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAssetAccType)
                Me.columnCreditAssetAccType = New System.Data.DataColumn("CreditAssetAccType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAssetAccType)
                Me.columnJouFlag = New System.Data.DataColumn("JouFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJouFlag)
                Me.columnqCurrencyCode = New System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnqFeeType = New System.Data.DataColumn("qFeeType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFeeType)
                Me.columnFeeTypeDesc = New System.Data.DataColumn("FeeTypeDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFeeTypeDesc)
                Me.columnDebitGLCode = New System.Data.DataColumn("DebitGLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitGLCode)
                Me.columnCreditGLCode = New System.Data.DataColumn("CreditGLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditGLCode)
                Me.columnBaseAmount = New System.Data.DataColumn("BaseAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseAmount)
                Me.columnBFBaseAmount = New System.Data.DataColumn("BFBaseAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFBaseAmount)
                ' Length limits apply only to the string columns; the Date, Decimal and Short
                ' columns have none. JouDesc's limit of Integer.MaxValue leaves it effectively
                ' unbounded.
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
            ''' Returns a detached typed row with this table's schema. It does not join Rows until
            ''' it is passed to AddspCreateFeeAccrualJournalRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspCreateFeeAccrualJournalRow() As spCreateFeeAccrualJournalRow
                Return CType(Me.NewRow,spCreateFeeAccrualJournalRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow builds rows through this override, so every row in the table is a
            ''' spCreateFeeAccrualJournalRow and the casts elsewhere succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New spCreateFeeAccrualJournalRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class this table creates, matching the type built in
            ''' NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spCreateFeeAccrualJournalRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, and then the typed Changed event is raised with the row
            ''' cast to the typed class and the original action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent spCreateFeeAccrualJournalRowChanged(Me, New spCreateFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed, so handlers of the typed Changing event see the
            ''' row before the new values apply.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent spCreateFeeAccrualJournalRowChanging(Me, New spCreateFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalRow), e.Action))
            End Sub
            
        End Class
        
    End Class
    
End Namespace
