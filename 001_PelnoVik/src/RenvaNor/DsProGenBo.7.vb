' Defines two DataTable types nested in the DsProGenBo DataSet: one holds a single required string
' of at most six characters per row, and the other holds eight read-only columns (a date, five
' length-limited strings and two decimal amounts). The second table builds its columns in
' InitClass inside BeginInit/EndInit when constructed directly. After deserialization or cloning,
' InitVars instead re-binds its column fields by name to columns that already exist. The first
' table turns base DataTable row events into typed events, and GetTypedTableSchema supplies its
' XML schema type while adding the DataSet's schema to the caller's schema set unless a matching
' one is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable
        Inherits Global.System.Data.TypedTableBase(Of pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' ShortGL may not hold DBNull and may hold at most 6 characters, so the DataTable
            ' rejects a null value or a value such as "1234567" (7 characters) when it is set or
            ' when the row is added, while "123456" is accepted.
            Me.columnShortGL = New Global.System.Data.DataColumn("ShortGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShortGL)
            Me.columnShortGL.AllowDBNull = false
            Me.columnShortGL.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newpv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow() As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
            ' NewRow creates the row through the NewRowFromBuilder override below, so the cast to
            ' the typed row succeeds; the row stays detached until it is added to Rows.
            Return CType(Me.NewRow,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' DataTable.NewRow and the loading paths of the base class call this factory, and it
            ' is what makes every CType to the typed row in this class valid.
            Return New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Gives the base class the typed row class, which it uses when it has to create typed
            ' row arrays.
            Return GetType(pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first so that ordinary RowChanged handlers run before the typed
            ' event; the Nothing test on the event's backing delegate skips allocating the typed
            ' event arguments when no handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangedEvent) Is Nothing) Then
                RaiseEvent pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChanged(Me, New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Runs before the change is committed, so typed handlers see the row before the new
            ' values take effect, as the base RowChanging handlers do.
            If (Not (Me.pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangingEvent) Is Nothing) Then
                RaiseEvent pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChanging(Me, New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' By the time this fires the row is in the Deleted state, so a handler that reads its
            ' current values gets DeletedRowInaccessibleException and has to read
            ' DataRowVersion.Original instead.
            If (Not (Me.pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeletedEvent) Is Nothing) Then
                RaiseEvent pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeleted(Me, New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Raised before the row state becomes Deleted, so handlers can still read the row's
            ' current values here.
            If (Not (Me.pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeletingEvent) Is Nothing) Then
                RaiseEvent pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowDeleting(Me, New pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removepv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow(ByVal row As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted, so no pending deletion remains for a later save; use the row's Delete
            ' method when the deletion has to be tracked.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type whose sequence allows any number of elements from the XML
            ' Schema namespace followed by one diffgram element, and adds two fixed attributes
            ' that carry the DataSet namespace and this table's type name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance is created here so its Namespace and serializable schema can
            ' be read without touching any caller's data.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs, so the first
            ' wildcard may repeat without limit.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' When the schema set already has schemas in the DataSet's target namespace, each one
            ' is written out and compared with the DataSet schema; if the comparison finds a
            ' match, the method returns before adding, so the same schema is not added to the set
            ' twice.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Only schemas registered under the DataSet's own target namespace are
                    ' candidates for the comparison.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for each candidate, so it is truncated first; otherwise
                        ' bytes from an earlier, longer candidate would remain and distort the
                        ' length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates whose serialized length differs from the DataSet schema are
                        ' passed over without any byte reads.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit, including the
                    ' early Return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent from the set or when no candidate matched; the
            ' DataSet schema is added so that the set contains the definitions that the returned
            ' type refers to.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable
        Inherits Global.System.Data.TypedTableBase(Of pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
        
        ''' <summary>
        ''' Each column field is set by InitClass when the table is built, or by InitVars after
        ''' deserialization or cloning; the column properties below return these fields.
        ''' </summary>
        Private columnTBDate As Global.System.Data.DataColumn
        
        Private columnGLCode As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnTBType As Global.System.Data.DataColumn
        
        Private columnqRptGrpID As Global.System.Data.DataColumn
        
        Private columnDebitAmount As Global.System.Data.DataColumn
        
        Private columnCreditAmount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before the columns are created, and BeginInit/EndInit enclose
            ' InitClass so the columns are added as one initialization step.
            Me.TableName = "pv_LorvoVexDailyTBMstEndOfYearRollover"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies only table-level settings from the given table, not its columns or rows;
            ' table.DataSet is dereferenced, so the source table has to belong to a DataSet.
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table differs
            ' from its DataSet, so a table that matches its DataSet keeps inheriting those values;
            ' Prefix and MinimumCapacity are copied in every case.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data, so InitClass is
            ' not called here; InitVars only looks those columns up by name and stores them in the
            ' fields.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TBDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLCode
            End Get
        End Property
        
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
        Public ReadOnly Property TBTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRptGrpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqRptGrpID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DebitAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDebitAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreditAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count also counts rows marked Deleted that have not yet been accepted, so
                ' it can exceed the number of rows still in use.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pv_LorvoVexDailyTBMstEndOfYearRolloverRow
            Get
                ' Valid indexes run from 0 to Count - 1; an index outside that range makes the
                ' Rows collection throw.
                Return CType(Me.Rows(index),pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pv_LorvoVexDailyTBMstEndOfYearRolloverRowChanging As pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pv_LorvoVexDailyTBMstEndOfYearRolloverRowChanged As pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pv_LorvoVexDailyTBMstEndOfYearRolloverRowDeleting As pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pv_LorvoVexDailyTBMstEndOfYearRolloverRowDeleted As pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addpv_LorvoVexDailyTBMstEndOfYearRolloverRow(ByVal row As pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
            ' The row has to come from this table's NewRow and must not already belong to a table,
            ' or Rows.Add throws.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addpv_LorvoVexDailyTBMstEndOfYearRolloverRow(ByVal TBDate As Date, ByVal GLCode As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal TBType As String, ByVal qRptGrpID As String, ByVal DebitAmount As Decimal, ByVal CreditAmount As Decimal) As pv_LorvoVexDailyTBMstEndOfYearRolloverRow
            Dim rowpv_LorvoVexDailyTBMstEndOfYearRolloverRow As pv_LorvoVexDailyTBMstEndOfYearRolloverRow = CType(Me.NewRow,pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
            ' ItemArray assigns values by position, so this order has to match the column order
            ' set up in InitClass; for example, the fifth value goes to TBType.
            Dim columnValuesArray() As Object = New Object() {TBDate, GLCode, qFundCode, qCurrencyCode, TBType, qRptGrpID, DebitAmount, CreditAmount}
            ' The read-only columns accept these values because the row is still detached;
            ' ReadOnly only blocks changes after the row has been added to the table.
            rowpv_LorvoVexDailyTBMstEndOfYearRolloverRow.ItemArray = columnValuesArray
            ' Length limits and types are checked here, so a 31-character GLCode or a 4-character
            ' qCurrencyCode makes the add fail and no row is added.
            Me.Rows.Add(rowpv_LorvoVexDailyTBMstEndOfYearRolloverRow)
            Return rowpv_LorvoVexDailyTBMstEndOfYearRolloverRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the new table through CreateInstance and copies the columns,
            ' but the fields still need binding; without InitVars the clone's column properties
            ' would return Nothing.
            Dim cln As pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable = CType(MyBase.Clone,pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Clone and Copy of the base class call this so the copy they return is this typed
            ' table and not a plain DataTable.
            Return New pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, so a column missing from a deserialized or cloned
            ' table leaves its field as Nothing and its column property then returns Nothing.
            Me.columnTBDate = MyBase.Columns("TBDate")
            Me.columnGLCode = MyBase.Columns("GLCode")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnTBType = MyBase.Columns("TBType")
            Me.columnqRptGrpID = MyBase.Columns("qRptGrpID")
            Me.columnDebitAmount = MyBase.Columns("DebitAmount")
            Me.columnCreditAmount = MyBase.Columns("CreditAmount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which the columns are added here sets the positional order used by the
            ' ItemArray in the Add overload.
            Me.columnTBDate = New Global.System.Data.DataColumn("TBDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBDate)
            Me.columnGLCode = New Global.System.Data.DataColumn("GLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLCode)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnTBType = New Global.System.Data.DataColumn("TBType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBType)
            Me.columnqRptGrpID = New Global.System.Data.DataColumn("qRptGrpID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRptGrpID)
            Me.columnDebitAmount = New Global.System.Data.DataColumn("DebitAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebitAmount)
            Me.columnCreditAmount = New Global.System.Data.DataColumn("CreditAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditAmount)
            ' All eight columns are read-only, so once a row is in the table any assignment to
            ' these columns throws ReadOnlyException; values have to be supplied while the row is
            ' detached, as the Add overload does.
            Me.columnTBDate.ReadOnly = true
            Me.columnGLCode.ReadOnly = true
            ' MaxLength values are 30 for GLCode, 15 for qFundCode, 3 for qCurrencyCode and
            ' TBType, and 10 for qRptGrpID; no column here forbids DBNull, unlike ShortGL in the
            ' other table.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newpv_LorvoVexDailyTBMstEndOfYearRolloverRow() As pv_LorvoVexDailyTBMstEndOfYearRolloverRow
            ' The returned row is detached; since every column becomes read-only once the row is
            ' added, fill it in before passing it to the Add overload that takes a row.
            Return CType(Me.NewRow,pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
        End Function
        
    End Class
    
End Class
End Namespace
