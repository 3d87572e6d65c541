' Defines typed table classes nested in the DsProGenBo dataset: one with a single required ShortGL
' text column, and one with eight read-only columns (TBDate, GLCode, qFundCode, qCurrencyCode,
' TBType, qRptGrpID, DebitAmount, CreditAmount). Each table keeps DataColumn references in private
' fields. InitClass creates the columns and sets those fields when a table is built; InitVars
' looks the columns up again by name after cloning or deserialization. New rows come only from
' NewRowFromBuilder, which is why the casts in the typed accessors and row events succeed.
' GetTypedTableSchema describes the first table for XML serialization and adds the dataset schema
' to the caller's schema set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable
        Inherits TypedTableBase(Of pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base RowChanging event, with the row already cast to
        ''' the typed row class and the same DataRowAction the base passed in.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChanging As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChanged As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeleting As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeleted As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The column uses element mapping, so it is written as a child element rather than an
            ' attribute in XML. Column order in InitClass sets the ordinal positions that
            ' ItemArray relies on.
            Me.columnShortGL = New DataColumn("ShortGL", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShortGL)
            ' A row whose ShortGL is null or DBNull cannot be added or committed to the table, so
            ' every row must set this value first.
            Me.columnShortGL.AllowDBNull = false
            ' The value may have at most 6 characters: "ABC123" is accepted, while the 7-character
            ' "ABC1234" is rejected with an exception when it is assigned.
            Me.columnShortGL.MaxLength = 6
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow() As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
            ' NewRow goes through NewRowFromBuilder below, so this cast always succeeds. The row
            ' it returns is detached and belongs to no collection until it is added to Rows.
            Return CType(Me.NewRow,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base DataTable calls this factory whenever it creates a row, including rows
            ' loaded from data. This keeps every row in the table an instance of the typed class.
            Return New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class to use when it creates typed row arrays, so
            ' those arrays match NewRowFromBuilder.
            Return GetType(pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call runs first, so plain RowChanged handlers see the change before typed
            ' handlers. The cast is safe because every row comes from NewRowFromBuilder.
            MyBase.OnRowChanged(e)
            RaiseEvent pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChanged(Me, New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Runs before the change is committed, so an exception thrown by a handler of either
            ' event stops the change from taking effect.
            MyBase.OnRowChanging(e)
            RaiseEvent pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChanging(Me, New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after deletion. Reading current column values of a row in the Deleted state
            ' throws, so handlers should use the Action and the row reference, or read the
            ' Original version.
            MyBase.OnRowDeleted(e)
            RaiseEvent pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeleted(Me, New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised while the row still holds its current values, before it is marked Deleted.
            MyBase.OnRowDeleting(e)
            RaiseEvent pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeleting(Me, New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removepv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow(ByVal row As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
            ' Rows.Remove detaches the row at once instead of marking it Deleted. A data adapter
            ' that later updates the table therefore never sees it as a deletion.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table. It is a sequence of any elements followed by
        ''' the table's diffgram content, plus two fixed attributes that name the dataset namespace
        ''' and this table's type name. It also makes sure the dataset schema is present in xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
            Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType
            Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence
            ' A new dataset is built only to read its Namespace and its serializable schema. None
            ' of its data is used.
            Dim ds As DsProGenBo = New DsProGenBo
            Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 and MaxOccurs Decimal.MaxValue together mean zero to unbounded elements
            ' from the XML Schema namespace, with lax validation.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element must appear at least once. MaxOccurs is left at its default.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' Fixed to the dataset's namespace, so a reader can check that the serialized table
            ' belongs to this dataset.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Whether this schema gets added to xs depends on the byte comparison below.
            Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The comparison runs only when xs already holds a schema for the same target
            ' namespace. Otherwise control goes straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As IO.MemoryStream = New IO.MemoryStream
                Dim s2 As IO.MemoryStream = New IO.MemoryStream
                Try 
                    Dim schema As Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1. Each candidate in the
                    ' namespace is then written into s2, which SetLength(0) empties before every
                    ' reuse.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are a cheap first check. Only candidates with the same
                        ' byte count are compared byte by byte, after both positions are rewound
                        ' to 0.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty because all the work happens in the
                            ' condition. AndAlso stops before reading past the end of s1. A
                            ' mismatch at byte index 37 of a 100-byte stream leaves s1.Position at
                            ' 38, not 100.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. An identical schema
                            ' is already in xs, so the method returns without adding a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path out of the loop,
                    ' including the early Return and any exception from writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema shares the namespace or none matched byte for byte. A
            ' different schema with the same target namespace would then sit in xs next to this
            ' one.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable
        Inherits TypedTableBase(Of pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
        
        ''' <summary>
        ''' These column fields are set by InitClass during construction and set again by InitVars.
        ''' The typed column properties and row accessors depend on them.
        ''' </summary>
        Private columnTBDate As DataColumn
        
        Private columnGLCode As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqCurrencyCode As DataColumn
        
        Private columnTBType As DataColumn
        
        Private columnqRptGrpID As DataColumn
        
        Private columnDebitAmount As DataColumn
        
        Private columnCreditAmount As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass, so the table is in initialization mode
            ' while its columns and their limits are set up. TableName is set before any column
            ' exists.
            MyBase.New
            Me.TableName = "pv_LorvoVexDailyTBMstEndOfYearRollover"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies only table-level settings, not columns or rows. table.DataSet must not be
            ' Nothing, because it is read in each comparison.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its dataset's value. Otherwise they are left to be inherited from whichever dataset
            ' this table joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two cultures with the same name count
            ' as equal.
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
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data. InitVars then
            ' binds the column fields to them by name, since InitClass is not run on this path.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TBDateColumn() As DataColumn
            Get
                ' Returns the cached field, which is Nothing if InitVars found no column named
                ' TBDate.
                Return Me.columnTBDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLCodeColumn() As DataColumn
            Get
                Return Me.columnGLCode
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
        Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TBTypeColumn() As DataColumn
            Get
                Return Me.columnTBType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRptGrpIDColumn() As DataColumn
            Get
                Return Me.columnqRptGrpID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DebitAmountColumn() As DataColumn
            Get
                Return Me.columnDebitAmount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreditAmountColumn() As DataColumn
            Get
                Return Me.columnCreditAmount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same value as Rows.Count. Browsable(false) hides it in designer property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pv_LorvoVexDailyTBMstEndOfYearRolloverRow
            Get
                ' An index outside 0 to Count - 1 makes Rows throw. The cast holds because rows
                ' come from NewRowFromBuilder.
                Return CType(Me.Rows(index),pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, raised with the row already cast to the row
        ''' class.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pv_LorvoVexDailyTBMstEndOfYearRolloverRowChanging As pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pv_LorvoVexDailyTBMstEndOfYearRolloverRowChanged As pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pv_LorvoVexDailyTBMstEndOfYearRolloverRowDeleting As pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pv_LorvoVexDailyTBMstEndOfYearRolloverRowDeleted As pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addpv_LorvoVexDailyTBMstEndOfYearRolloverRow(ByVal row As pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
            ' The row should come from this table's NewRow. A row that already belongs to a table
            ' cannot be added here.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addpv_LorvoVexDailyTBMstEndOfYearRolloverRow(ByVal TBDate As Date, ByVal GLCode As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal TBType As String, ByVal qRptGrpID As String, ByVal DebitAmount As Decimal, ByVal CreditAmount As Decimal) As pv_LorvoVexDailyTBMstEndOfYearRolloverRow
            ' The row is still detached here, so it can take values for columns that InitClass
            ' marks ReadOnly. Once the row is in the table, those columns reject changes.
            Dim rowpv_LorvoVexDailyTBMstEndOfYearRolloverRow As pv_LorvoVexDailyTBMstEndOfYearRolloverRow = CType(Me.NewRow,pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
            ' ItemArray assigns values by position, so this order must match the column order in
            ' InitClass. With DebitAmount 150.00 and CreditAmount 0, the two amounts go into
            ' ordinals 6 and 7.
            Dim columnValuesArray() As Object = New Object() {TBDate, GLCode, qFundCode, qCurrencyCode, TBType, qRptGrpID, DebitAmount, CreditAmount}
            ' Each value is checked against its column here. For example, a qCurrencyCode of
            ' "ABCD" exceeds its 3-character limit and throws before the row is added.
            rowpv_LorvoVexDailyTBMstEndOfYearRolloverRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpv_LorvoVexDailyTBMstEndOfYearRolloverRow)
            Return rowpv_LorvoVexDailyTBMstEndOfYearRolloverRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' InitVars binds the clone's column fields to the clone's own columns by name, so its
            ' typed properties do not return the original table's columns.
            Dim cln As pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable = CType(MyBase.Clone,pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base table calls this when it needs a new empty instance, such as during Clone.
            ' The new instance already has its columns from InitClass.
            Return New pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name, so renaming a column in InitClass without updating
            ' the name here leaves the matching field Nothing.
            Me.columnTBDate = MyBase.Columns("TBDate")
            Me.columnGLCode = MyBase.Columns("GLCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnTBType = MyBase.Columns("TBType")
            Me.columnqRptGrpID = MyBase.Columns("qRptGrpID")
            Me.columnDebitAmount = MyBase.Columns("DebitAmount")
            Me.columnCreditAmount = MyBase.Columns("CreditAmount")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Adding the columns in this order fixes their ordinals at 0 to 7, which the typed Add
            ' relies on.
            Me.columnTBDate = New DataColumn("TBDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBDate)
            Me.columnGLCode = New DataColumn("GLCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLCode)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnTBType = New DataColumn("TBType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBType)
            Me.columnqRptGrpID = New DataColumn("qRptGrpID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRptGrpID)
            Me.columnDebitAmount = New DataColumn("DebitAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebitAmount)
            Me.columnCreditAmount = New DataColumn("CreditAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditAmount)
            ' Every column in this table is read-only. Once a row is in the table, assigning any
            ' of them throws, so all values must be supplied before the row is added, for example
            ' through the typed Add.
            Me.columnTBDate.ReadOnly = true
            Me.columnGLCode.ReadOnly = true
            ' Only the string columns get length limits: GLCode 30, qFundCode 15, qCurrencyCode 3,
            ' TBType 3 and qRptGrpID 10 characters. The date and decimal columns have none.
            Me.columnGLCode.MaxLength = 30
            Me.columnqFundCode.ReadOnly = true
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCurrencyCode.ReadOnly = true
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnTBType.ReadOnly = true
            Me.columnTBType.MaxLength = 3
            Me.columnqRptGrpID.ReadOnly = true
            Me.columnqRptGrpID.MaxLength = 10
            Me.columnDebitAmount.ReadOnly = true
            Me.columnCreditAmount.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newpv_LorvoVexDailyTBMstEndOfYearRolloverRow() As pv_LorvoVexDailyTBMstEndOfYearRolloverRow
            ' Returns a detached row. Its read-only columns can be filled now, but the row must
            ' then be passed to the single-argument Add to join the table.
            Return CType(Me.NewRow,pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
        End Function
        
    End Class
    
End Class
End Namespace
