' Defines table types inside the dataset class that hold fee accrual journal rows and describe the
' margin interest journal table in XML schema form. The fee accrual table creates its sixteen
' typed columns in InitClass, keeps them in private fields that the column properties expose, and
' rebinds those fields by name through InitVars after cloning or deserialization. Rows are made by
' NewRow, which calls NewRowFromBuilder, so each row is a spCreateFeeAccrualJournalRow; adds and
' edits then pass through OnRowChanging and OnRowChanged, which re-raise them as typed events. The
' margin interest schema method returns a complex type for the table and adds the dataset schema
' to the caller's schema set only when no byte-identical copy is already in it.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spCreateMarginInterestJournalDataTable
            Inherits Global.System.Data.TypedTableBase(Of spCreateMarginInterestJournalRow)
            
            ''' <summary>
            ''' Builds the XML schema type for the margin interest journal table and makes sure the
            ''' dataset's schema is in the given set. The type's sequence allows any number of XML
            ''' Schema elements followed by exactly one diffgram element, and it carries two fixed
            ''' attributes naming the dataset namespace and the table class. The same type object is
            ''' returned whether or not the dataset schema had to be added to xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is created only so its Namespace and serializable
                ' schema can be read below; no rows or tables of it are used afterwards.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs set to Decimal.MaxValue makes this wildcard optional
                ' and unbounded, so inline schema content of any size is accepted.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 is set and MaxOccurs keeps its default of 1, so exactly one diffgram
                ' element must follow the schema wildcard.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed value ties the namespace attribute to the dataset's own namespace,
                ' read from the instance created above.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This fixed value must stay in step with the table class name, since it is the
                ' tableTypeName the schema reports for this table.
                attribute2.FixedValue = "spCreateMarginInterestJournalDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when the set already holds at least one schema for
                ' the same target namespace; otherwise control falls straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1; each candidate from the
                        ' set is then serialized into s2 and compared with it byte for byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write drops the previous candidate's
                            ' bytes, so the length check compares only the current schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot match, so the byte
                            ' loop is skipped and the next candidate is tried.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per pass while the bytes agree.
                                ' For two 100-byte streams that first differ at the 40th byte, the
                                ' read of that byte moves s1 to position 40, the comparison fails,
                                ' and the loop stops short of 100.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered and the method returns without
                                ' adding another copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every path out of the
                        ' Try, including the early Return on a match and any exception from
                        ' writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema shares the target namespace or none matched byte for
                ' byte, so the dataset schema is added here.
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
            Inherits Global.System.Data.TypedTableBase(Of spCreateFeeAccrualJournalRow)
            
            ''' <summary>
            ''' Each column field is set when InitClass builds the columns and is reset by InitVars
            ''' after Clone or deserialization; the typed properties and callers read the columns
            ''' through these fields.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnAccDate As Global.System.Data.DataColumn
            
            Private columnAmount As Global.System.Data.DataColumn
            
            Private columnJouDesc As Global.System.Data.DataColumn
            
            Private columnDebitGL As Global.System.Data.DataColumn
            
            Private columnCreditGL As Global.System.Data.DataColumn
            
            Private columnDebitAssetAccType As Global.System.Data.DataColumn
            
            Private columnCreditAssetAccType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' JouFlag is the only Short column; AccDate is a Date and Amount, BaseAmount and
            ''' BFBaseAmount are Decimal, while the rest hold strings limited in length by
            ''' InitClass.
            ''' </summary>
            Private columnJouFlag As Global.System.Data.DataColumn
            
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            Private columnqFeeType As Global.System.Data.DataColumn
            
            Private columnFeeTypeDesc As Global.System.Data.DataColumn
            
            Private columnDebitGLCode As Global.System.Data.DataColumn
            
            Private columnCreditGLCode As Global.System.Data.DataColumn
            
            Private columnBaseAmount As Global.System.Data.DataColumn
            
            Private columnBFBaseAmount As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spCreateFeeAccrualJournal"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet's values; otherwise this table keeps its own values.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two CultureInfo objects with the
                ' same name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, whatever the DataSet holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' The column properties return the cached fields, so they hold Nothing only if
                    ' neither InitClass nor InitVars has run on this instance.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property JouDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnJouDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDebitGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditGLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCreditGL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitAssetAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDebitAssetAccType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditAssetAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCreditAssetAccType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property JouFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnJouFlag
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
            Public ReadOnly Property qFeeTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFeeType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FeeTypeDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFeeTypeDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitGLCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDebitGLCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditGLCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCreditGLCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseAmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BFBaseAmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBFBaseAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Count is the number of rows in Rows, whatever their state; Browsable(false)
                    ' keeps it out of designer property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spCreateFeeAccrualJournalRow
                Get
                    ' The cast holds because NewRowFromBuilder makes every row of this table a
                    ' spCreateFeeAccrualJournalRow; an index outside 0 to Count - 1 fails in Rows
                    ' before the cast.
                    Return CType(Me.Rows(index),spCreateFeeAccrualJournalRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The Changing and Changed events are raised by the OnRowChanging and OnRowChanged
            ''' overrides below, with the typed row and the DataRowAction taken from the base event
            ''' arguments.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualJournalRowChanging As spCreateFeeAccrualJournalRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualJournalRowChanged As spCreateFeeAccrualJournalRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualJournalRowDeleting As spCreateFeeAccrualJournalRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spCreateFeeAccrualJournalRowDeleted As spCreateFeeAccrualJournalRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspCreateFeeAccrualJournalRow(ByVal row As spCreateFeeAccrualJournalRow)
                ' The row must have been made by this table, for example with
                ' NewspCreateFeeAccrualJournalRow; DataRowCollection.Add rejects a row that
                ' already belongs to a table.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row, fills all sixteen columns from the arguments in one step, adds it to
            ''' the table and returns it, so callers can keep working with the added row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspCreateFeeAccrualJournalRow(ByVal qFundCode As String, ByVal AccDate As Date, ByVal Amount As Decimal, ByVal JouDesc As String, ByVal DebitGL As String, ByVal CreditGL As String, ByVal DebitAssetAccType As String, ByVal CreditAssetAccType As String, ByVal JouFlag As Short, ByVal qCurrencyCode As String, ByVal qFeeType As String, ByVal FeeTypeDesc As String, ByVal DebitGLCode As String, ByVal CreditGLCode As String, ByVal BaseAmount As Decimal, ByVal BFBaseAmount As Decimal) As spCreateFeeAccrualJournalRow
                Dim rowspCreateFeeAccrualJournalRow As spCreateFeeAccrualJournalRow = CType(Me.NewRow,spCreateFeeAccrualJournalRow)
                ' The values are assigned by position, so this order must match the column order
                ' in InitClass. For example JouFlag, the ninth value, lands in the ninth column,
                ' the Short JouFlag column.
                Dim columnValuesArray() As Object = New Object() {qFundCode, AccDate, Amount, JouDesc, DebitGL, CreditGL, DebitAssetAccType, CreditAssetAccType, JouFlag, qCurrencyCode, qFeeType, FeeTypeDesc, DebitGLCode, CreditGLCode, BaseAmount, BFBaseAmount}
                ' Assigning ItemArray converts and checks each value against its column, so a
                ' qFundCode of 16 characters fails here against MaxLength 15 before the row is
                ' added.
                rowspCreateFeeAccrualJournalRow.ItemArray = columnValuesArray
                ' Adding the row raises the changing and changed notifications with the Add
                ' action, so the typed events fire for rows created here.
                Me.Rows.Add(rowspCreateFeeAccrualJournalRow)
                Return rowspCreateFeeAccrualJournalRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone returns a table of this type built through CreateInstance;
                ' InitVars then points the copy's fields at the copy's own columns, found by name.
                Dim cln As spCreateFeeAccrualJournalDataTable = CType(MyBase.Clone,spCreateFeeAccrualJournalDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' CreateInstance is how the base DataTable makes new instances of this type, for
                ' example in Clone, so copies stay typed tables.
                Return New spCreateFeeAccrualJournalDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnJouDesc = New Global.System.Data.DataColumn("JouDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJouDesc)
                Me.columnDebitGL = New Global.System.Data.DataColumn("DebitGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitGL)
                Me.columnCreditGL = New Global.System.Data.DataColumn("CreditGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditGL)
                Me.columnDebitAssetAccType = New Global.System.Data.DataColumn("DebitAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAssetAccType)
                Me.columnCreditAssetAccType = New Global.System.Data.DataColumn("CreditAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAssetAccType)
                Me.columnJouFlag = New Global.System.Data.DataColumn("JouFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJouFlag)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnqFeeType = New Global.System.Data.DataColumn("qFeeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFeeType)
                Me.columnFeeTypeDesc = New Global.System.Data.DataColumn("FeeTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFeeTypeDesc)
                Me.columnDebitGLCode = New Global.System.Data.DataColumn("DebitGLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitGLCode)
                Me.columnCreditGLCode = New Global.System.Data.DataColumn("CreditGLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditGLCode)
                Me.columnBaseAmount = New Global.System.Data.DataColumn("BaseAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseAmount)
                Me.columnBFBaseAmount = New Global.System.Data.DataColumn("BFBaseAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFBaseAmount)
                ' MaxLength applies only to the string columns and caps each value at the given
                ' number of characters. JouDesc gets 2147483647, the Integer maximum, so in
                ' practice its length is not limited.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspCreateFeeAccrualJournalRow() As spCreateFeeAccrualJournalRow
                Return CType(Me.NewRow,spCreateFeeAccrualJournalRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spCreateFeeAccrualJournalRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spCreateFeeAccrualJournalRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.spCreateFeeAccrualJournalRowChangedEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualJournalRowChanged(Me, New spCreateFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.spCreateFeeAccrualJournalRowChangingEvent) Is Nothing) Then
                    RaiseEvent spCreateFeeAccrualJournalRowChanging(Me, New spCreateFeeAccrualJournalRowChangeEvent(CType(e.Row,spCreateFeeAccrualJournalRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
