' Part of a typed DataSet: a schema-provider function for the FoCshProposeTrn table, and a
' strongly typed table of bank-detail rows keyed by fund code and currency code. The public
' constructor builds the columns and the composite primary key in InitClass. After deserialization
' or Clone, InitVars instead rebinds the cached column fields by name, so the typed column
' properties keep pointing at the table's real columns. The overridden row-change hooks forward
' base DataTable notifications as typed events. The schema function registers the dataset schema
' in a schema set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FoCshProposeTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoCshProposeTrnRow)
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table to XmlSerializer: a sequence of
            ''' two element wildcards plus two fixed attributes naming the dataset namespace and the
            ''' table type. As a side effect it adds the whole dataset schema to xs, unless a
            ''' byte-identical schema with the same target namespace is already present. Repeated
            ''' calls against one schema set therefore leave a single copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance is created only to read its Namespace and its
                ' serializable schema; no rows or tables from it are used.
                Dim ds As DsProCshFo = New DsProCshFo()
                ' The first wildcard allows zero to unbounded elements from the XML Schema
                ' namespace, validated laxly. Decimal.MaxValue is how XmlSchemaAny expresses
                ' "unbounded", so an inline schema may or may not precede the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires exactly one element from the diffgram namespace:
                ' MinOccurs is 1 and MaxOccurs keeps its default of 1. That element carries the
                ' row data together with its change state.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes let a schema consumer tell which dataset namespace and which
                ' typed table the serialized element belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoCshProposeTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is compared with what xs already holds for its target
                ' namespace, so the same schema is not added twice.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparison is only needed when xs already has schemas in the same target
                ' namespace; otherwise execution falls straight through to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 receives the candidate schema once. s2 is reused for each existing schema
                    ' and emptied with SetLength(0) before every write, so leftover bytes from a
                    ' longer earlier schema cannot distort the comparison.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter; only same-length
                            ' serializations are compared byte by byte, after both positions are
                            ' rewound to 0.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test and the loop stops at the
                                ' end of s1 or at the first mismatch. Example: two 500-byte
                                ' schemas differing at byte index 120 stop with s1.Position at
                                ' 121, not 500, so they are not treated as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the existing
                                ' schema is identical. The type is returned without adding
                                ' anything to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closing happens in Finally so both memory streams are released on the
                        ' early Return, on normal completion, and when Write or enumeration
                        ' throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or none of them matched byte for
                ' byte; the dataset schema is added and the same type is returned either way.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _FoCshBankDetailDataTable
            Inherits Global.System.Data.TypedTableBase(Of _FoCshBankDetailRow)
            
            ''' <summary>
            ''' Cached references to this table's columns, one per field. InitClass assigns them on
            ''' construction, and InitVars reassigns them after deserialization or Clone. The typed
            ''' row class and the column properties below depend on them being current.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            Private columnAdditionalCash As Global.System.Data.DataColumn
            
            Private columnActualBankBalance As Global.System.Data.DataColumn
            
            Private columnGLBankBalance As Global.System.Data.DataColumn
            
            Private columnEffectiveBankBalance As Global.System.Data.DataColumn
            
            Private columnInflow As Global.System.Data.DataColumn
            
            Private columnOutflow As Global.System.Data.DataColumn
            
            Private columnCashAvailable As Global.System.Data.DataColumn
            
            Private columnCapitalInOut As Global.System.Data.DataColumn
            
            Private columnPlaceFlag As Global.System.Data.DataColumn
            
            Private columnUploadedFlag As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the table name before building the schema. BeginInit/EndInit bracket InitClass
            ''' so the columns, the primary-key constraint and the column settings are applied as
            ''' one initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_FoCshBankDetail"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without creating any columns, so
            ''' the column fields stay Nothing here. The table passed in must belong to a DataSet,
            ''' because table.DataSet is read for each comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its dataset's value. Otherwise this table keeps inheriting from
                ' whatever dataset it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names rather than by object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since they are
                ' table-specific.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base restores columns, constraints and rows from
            ''' info, and InitClass is not run. InitVars then rebinds the column fields by name;
            ''' without it every column property would return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties from here to KeyInDateColumn return the cached fields
            ''' unchanged. They are valid only after InitClass or InitVars has run on this instance.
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
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AdditionalCashColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAdditionalCash
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActualBankBalanceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnActualBankBalance
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLBankBalanceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGLBankBalance
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EffectiveBankBalanceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEffectiveBankBalance
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InflowColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnInflow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OutflowColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOutflow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashAvailableColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCashAvailable
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapitalInOutColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCapitalInOut
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PlaceFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPlaceFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UploadedFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUploadedFlag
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
            
            ''' <summary>
            ''' Same value as Rows.Count, offered as a typed-table convenience and hidden from
            ''' property browsers by Browsable(false).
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
            ''' Casts the base row to the typed row; an out-of-range index throws from the Rows
            ''' collection, not here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _FoCshBankDetailRow
                Get
                    Return CType(Me.Rows(index),_FoCshBankDetailRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four typed events are raised by the OnRow... overrides below, each only when
            ''' at least one handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _FoCshBankDetailRowChanging As _FoCshBankDetailRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _FoCshBankDetailRowChanged As _FoCshBankDetailRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _FoCshBankDetailRowDeleting As _FoCshBankDetailRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _FoCshBankDetailRowDeleted As _FoCshBankDetailRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow or New_FoCshBankDetailRow. Adding a row
            ''' whose fund and currency pair already exists violates the primary-key constraint.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_FoCshBankDetailRow(ByVal row As _FoCshBankDetailRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. The array order must match the column
            ''' order created in InitClass, because ItemArray assigns by position. Reordering
            ''' columns without changing this array would put values in the wrong columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_FoCshBankDetailRow(ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal AdditionalCash As Decimal, ByVal ActualBankBalance As Decimal, ByVal GLBankBalance As Decimal, ByVal EffectiveBankBalance As Decimal, ByVal Inflow As Decimal, ByVal Outflow As Decimal, ByVal CashAvailable As Decimal, ByVal CapitalInOut As Decimal, ByVal PlaceFlag As String, ByVal UploadedFlag As String, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _FoCshBankDetailRow
                Dim row_FoCshBankDetailRow As _FoCshBankDetailRow = CType(Me.NewRow,_FoCshBankDetailRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, qCurrencyCode, AdditionalCash, ActualBankBalance, GLBankBalance, EffectiveBankBalance, Inflow, Outflow, CashAvailable, CapitalInOut, PlaceFlag, UploadedFlag, KeyInBy, KeyInDate}
                row_FoCshBankDetailRow.ItemArray = columnValuesArray
                ' Constraints are checked here: a duplicate fund/currency pair, or a fund code
                ' longer than 15 characters, makes Rows.Add throw, and the row is not added.
                Me.Rows.Add(row_FoCshBankDetailRow)
                Return row_FoCshBankDetailRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCodeqCurrencyCode(ByVal qFundCode As String, ByVal qCurrencyCode As String) As _FoCshBankDetailRow
                ' Find works because Constraint1 is the primary key. Values must be given as fund
                ' code then currency code, matching the key's column order, and Nothing comes back
                ' when no row has that pair.
                Return CType(Me.Rows.Find(New Object() {qFundCode, qCurrencyCode}),_FoCshBankDetailRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance, so the result is this
                ' typed class. InitVars then points the clone's column fields at the clone's own
                ' columns by name.
                Dim cln As _FoCshBankDetailDataTable = CType(MyBase.Clone,_FoCshBankDetailDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base DataTable operations such as Clone create a new instance of this typed
            ''' class instead of a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New _FoCshBankDetailDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnAdditionalCash = New Global.System.Data.DataColumn("AdditionalCash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAdditionalCash)
                Me.columnActualBankBalance = New Global.System.Data.DataColumn("ActualBankBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActualBankBalance)
                Me.columnGLBankBalance = New Global.System.Data.DataColumn("GLBankBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLBankBalance)
                Me.columnEffectiveBankBalance = New Global.System.Data.DataColumn("EffectiveBankBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEffectiveBankBalance)
                Me.columnInflow = New Global.System.Data.DataColumn("Inflow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInflow)
                Me.columnOutflow = New Global.System.Data.DataColumn("Outflow", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOutflow)
                Me.columnCashAvailable = New Global.System.Data.DataColumn("CashAvailable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashAvailable)
                Me.columnCapitalInOut = New Global.System.Data.DataColumn("CapitalInOut", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCapitalInOut)
                Me.columnPlaceFlag = New Global.System.Data.DataColumn("PlaceFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPlaceFlag)
                Me.columnUploadedFlag = New Global.System.Data.DataColumn("UploadedFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadedFlag)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' The last argument True makes this unique constraint the table's primary key on
                ' (qFundCode, qCurrencyCode). That key is what FindByqFundCodeqCurrencyCode
                ' searches and what rejects duplicate pairs.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode, Me.columnqCurrencyCode}, true))
                ' Every column disallows DBNull, and string columns get length limits: fund code
                ' 15, currency code 3, PlaceFlag 15, UploadedFlag 1, KeyInBy 25. For example, a
                ' currency code "USDX" of 4 characters is rejected when set.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_FoCshBankDetailRow() As _FoCshBankDetailRow
                Return CType(Me.NewRow,_FoCshBankDetailRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New _FoCshBankDetailRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_FoCshBankDetailRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first so generic RowChanged subscribers are notified. The
                ' typed event then follows with the row cast to the typed class and the same
                ' action.
                MyBase.OnRowChanged(e)
                If (Not (Me._FoCshBankDetailRowChangedEvent) Is Nothing) Then
                    RaiseEvent _FoCshBankDetailRowChanged(Me, New _FoCshBankDetailRowChangeEvent(CType(e.Row,_FoCshBankDetailRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before a change is committed; the base notification comes first, then the
                ' typed event carrying the same row and action.
                MyBase.OnRowChanging(e)
                If (Not (Me._FoCshBankDetailRowChangingEvent) Is Nothing) Then
                    RaiseEvent _FoCshBankDetailRowChanging(Me, New _FoCshBankDetailRowChangeEvent(CType(e.Row,_FoCshBankDetailRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires after a row is deleted; the typed event wraps the same row and action as
                ' the base notification.
                MyBase.OnRowDeleted(e)
                If (Not (Me._FoCshBankDetailRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _FoCshBankDetailRowDeleted(Me, New _FoCshBankDetailRowChangeEvent(CType(e.Row,_FoCshBankDetailRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before deletion completes, base notification first, so typed subscribers
                ' still see the row while it is being deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me._FoCshBankDetailRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _FoCshBankDetailRowDeleting(Me, New _FoCshBankDetailRowChangeEvent(CType(e.Row,_FoCshBankDetailRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Unlike calling Delete on the row, Rows.Remove takes the row out of the collection at
            ''' once. No pending deletion remains for a later update to send to a data source.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_FoCshBankDetailRow(ByVal row As _FoCshBankDetailRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
