' Typed table classes nested in the DsProGenBo DataSet. One table only supplies an XML schema for
' serialization; v_LorvoVexDailyTBMst wraps a DataTable with named column accessors, typed row
' adding, lookup by its two-part key and cloning. Each column accessor reads a cached field that
' InitVars binds by column name, so the serialization constructor and Clone call InitVars to keep
' those fields pointing at this table's own columns. GetTypedTableSchema describes the table for
' XML serializers and adds the dataset schema to the caller's schema set only when no
' byte-identical copy is already there. The field-list Add overload must pass values in the
' table's column order.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_Accounting
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable
            Inherits TypedTableBase(Of pLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
            
            ''' <summary>
            ''' Builds the XML schema type that serializers see for this table: a sequence of any
            ''' XML Schema content followed by one diffgram element, with fixed namespace and
            ''' tableTypeName attributes. It also makes sure the dataset's own schema is in xs. It
            ''' compares serialized bytes so that calling it again for a set that already has an
            ''' identical schema neither adds a duplicate nor fails. It returns the same type object
            ''' on every path.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                ' A new DsProGenBo is made only so its Namespace and serializable schema can be
                ' read; it is never populated.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' Zero to unbounded elements from the XML Schema namespace, processed laxly, so an
                ' inline schema may be present or absent.
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' MinOccurs 1 and the default MaxOccurs make exactly one diffgram element required
                ' after the schema part.
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed to the namespace that a new DsProGenBo reports, so serialized data must
                ' carry that same value.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed value is the literal class name of this table, written as a string
                ' rather than read from the type.
                attribute2.FixedValue = "pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema for the target namespace; only it is written, compared and
                ' possibly added below.
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs has nothing in this namespace, the comparison is skipped and the schema is
                ' added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Two buffers: s1 holds the dataset schema once, and s2 is reused for each
                    ' candidate schema already in the set.
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim otherSchema As Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Walks every schema in xs that shares the target namespace, since a
                        ' namespace can hold more than one.
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            otherSchema = CType(schemas.Current,Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from an earlier, longer
                            ' candidate from being left behind.
                            s2.SetLength(0)
                            otherSchema.Write(s2)
                            ' Equal length is a cheap first filter; schemas of different size are
                            ' skipped without a byte scan.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step until s1 is used up or a byte pair
                                ' differs. For example, with two 500-byte schemas that first
                                ' differ at index 120, both reads at that index advance s1 to
                                ' position 121 and the loop stops there.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a scan that reached the end of s1 counts as a match; in the
                                ' example, position 121 is not 500, so the next candidate is
                                ' tried.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed in Finally so they are released even when Write
                        ' or the early Return leaves the block.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched byte for byte; the
                ' schema is then added to the caller's set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class v_LorvoVexDailyTBMstDataTable
            Inherits TypedTableBase(Of v_LorvoVexDailyTBMstRow)
            
            ''' <summary>
            ''' Creates an empty table named v_LorvoVexDailyTBMst. InitClass runs between BeginInit
            ''' and EndInit, which is the DataTable's batch-initialization bracket.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "v_LorvoVexDailyTBMst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but no columns or rows. It reads
            ''' table.DataSet without a check, so the source table must belong to a DataSet.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are set only when the source table differs
                ' from its dataset. Where they match, nothing is set here, so the value is not
                ' fixed on this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString text, so two CultureInfo objects with the
                ' same name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they differ from the
                ' dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base constructor rebuilds the columns from info,
            ''' and InitVars then binds the cached column fields to them, without which every column
            ''' accessor would return Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' This and the other column properties return the field cached by InitVars, not a
            ''' fresh lookup by name, so they return Nothing if no column of that name existed when
            ''' InitVars last ran.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBDateColumn() As DataColumn
                Get
                    Return Me.columnTBDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLCodeColumn() As DataColumn
                Get
                    Return Me.columnGLCode
                End Get
            End Property
            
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
            Public ReadOnly Property ShortGLColumn() As DataColumn
                Get
                    Return Me.columnShortGL
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitAmtColumn() As DataColumn
                Get
                    Return Me.columnDebitAmt
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditAmtColumn() As DataColumn
                Get
                    Return Me.columnCreditAmt
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SumDRCRColumn() As DataColumn
                Get
                    Return Me.columnSumDRCR
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrpIDColumn() As DataColumn
                Get
                    Return Me.columnqRptGrpID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RptGrpDescColumn() As DataColumn
                Get
                    Return Me.columnRptGrpDesc
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrp1IDColumn() As DataColumn
                Get
                    Return Me.columnqRptGrp1ID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RptGrp1DescColumn() As DataColumn
                Get
                    Return Me.columnRptGrp1Desc
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrp2IDColumn() As DataColumn
                Get
                    Return Me.columnqRptGrp2ID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RptGrp2DescColumn() As DataColumn
                Get
                    Return Me.columnRptGrp2Desc
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBTypeColumn() As DataColumn
                Get
                    Return Me.columnTBType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValuationGLColumn() As DataColumn
                Get
                    Return Me.columnValuationGL
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UTFlagColumn() As DataColumn
                Get
                    Return Me.columnUTFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qManagerCodeColumn() As DataColumn
                Get
                    Return Me.columnqManagerCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundDescColumn() As DataColumn
                Get
                    Return Me.columnFundDesc
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAVColumn() As DataColumn
                Get
                    Return Me.columnNAV
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashFlagColumn() As DataColumn
                Get
                    Return Me.columnCashFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Same as Rows.Count; Browsable(false) keeps it out of design-time property grids.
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
            ''' Indexes Rows by position and casts to the typed row, so an out-of-range index fails
            ''' the way Rows(index) does.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As v_LorvoVexDailyTBMstRow
                Get
                    Return CType(Me.Rows(index),v_LorvoVexDailyTBMstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds a row that already exists. DataRowCollection.Add rejects a row that belongs to
            ''' another table, so it should come from this table's NewRow.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addv_LorvoVexDailyTBMstRow(ByVal row As v_LorvoVexDailyTBMstRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row from 24 values in one call. ItemArray assigns by position, so
            ''' each argument lands in the column at the same index: TBDate goes to column 0 and
            ''' CashFlag to column 23. The order here must match the order in which the columns were
            ''' created.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addv_LorvoVexDailyTBMstRow(ByVal TBDate As Date, ByVal GLCode As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal ShortGL As String, ByVal DebitAmt As Decimal, ByVal CreditAmt As Decimal, ByVal SumDRCR As Decimal, ByVal qRptGrpID As String, ByVal RptGrpDesc As String, ByVal qRptGrp1ID As String, ByVal RptGrp1Desc As String, ByVal qRptGrp2ID As String, ByVal RptGrp2Desc As String, ByVal TBType As String, ByVal Description As String, ByVal ValuationGL As Boolean, ByVal UTFlag As Short, ByVal FundCurrency As String, ByVal qManagerCode As String, ByVal FundDesc As String, ByVal FundName As String, ByVal NAV As Decimal, ByVal CashFlag As Short) As v_LorvoVexDailyTBMstRow
                ' NewRow comes from this table, so the cast to the typed row type holds and the
                ' row starts detached with this table's schema.
                Dim rowv_LorvoVexDailyTBMstRow As v_LorvoVexDailyTBMstRow = CType(Me.NewRow,v_LorvoVexDailyTBMstRow)
                Dim columnValuesArray() As Object = New Object() {TBDate, GLCode, qFundCode, qCurrencyCode, ShortGL, DebitAmt, CreditAmt, SumDRCR, qRptGrpID, RptGrpDesc, qRptGrp1ID, RptGrp1Desc, qRptGrp2ID, RptGrp2Desc, TBType, Description, ValuationGL, UTFlag, FundCurrency, qManagerCode, FundDesc, FundName, NAV, CashFlag}
                ' Setting ItemArray applies every value at once; a value the column cannot accept
                ' makes the assignment throw before the row is added.
                rowv_LorvoVexDailyTBMstRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowv_LorvoVexDailyTBMstRow)
                Return rowv_LorvoVexDailyTBMstRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by primary key, passing TBDate first and GLCode second, so the key
            ''' must be made of those columns in that order. Rows.Find returns Nothing when no row
            ''' matches and throws MissingPrimaryKeyException when the table has no primary key.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByTBDateGLCode(ByVal TBDate As Date, ByVal GLCode As String) As v_LorvoVexDailyTBMstRow
                Return CType(Me.Rows.Find(New Object() {TBDate, GLCode}),v_LorvoVexDailyTBMstRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new table made by CreateInstance. InitVars
            ''' must then rebind the cached fields, otherwise the clone's column accessors would
            ''' stay Nothing instead of pointing at its own columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As v_LorvoVexDailyTBMstDataTable = CType(MyBase.Clone,v_LorvoVexDailyTBMstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Returning this subclass lets the base Clone and Copy produce a
            ''' v_LorvoVexDailyTBMstDataTable rather than a plain DataTable.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New v_LorvoVexDailyTBMstDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each cached column field by name. The string indexer on Columns returns
            ''' Nothing for an unknown name, so a column missing from the table leaves its field,
            ''' and the matching property, as Nothing instead of raising an error.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTBDate = MyBase.Columns("TBDate")
                Me.columnGLCode = MyBase.Columns("GLCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnShortGL = MyBase.Columns("ShortGL")
                Me.columnDebitAmt = MyBase.Columns("DebitAmt")
                Me.columnCreditAmt = MyBase.Columns("CreditAmt")
                Me.columnSumDRCR = MyBase.Columns("SumDRCR")
                Me.columnqRptGrpID = MyBase.Columns("qRptGrpID")
                Me.columnRptGrpDesc = MyBase.Columns("RptGrpDesc")
                Me.columnqRptGrp1ID = MyBase.Columns("qRptGrp1ID")
                Me.columnRptGrp1Desc = MyBase.Columns("RptGrp1Desc")
                Me.columnqRptGrp2ID = MyBase.Columns("qRptGrp2ID")
                Me.columnRptGrp2Desc = MyBase.Columns("RptGrp2Desc")
                Me.columnTBType = MyBase.Columns("TBType")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnValuationGL = MyBase.Columns("ValuationGL")
                Me.columnUTFlag = MyBase.Columns("UTFlag")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
                Me.columnqManagerCode = MyBase.Columns("qManagerCode")
                Me.columnFundDesc = MyBase.Columns("FundDesc")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnNAV = MyBase.Columns("NAV")
                Me.columnCashFlag = MyBase.Columns("CashFlag")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
