' Defines part of the typed DataSet DsProGenBo: the row plumbing of
' pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable and the whole working surface of
' BoAAACPExpoHstDataTable. Rows enter a table through NewRowFromBuilder, so every row the
' DataTable machinery creates is of the typed row class, and the typed events and finders rely on
' that cast. Base row events are forwarded to typed events after the base handlers run.
' BoAAACPExpoHstDataTable builds nine columns and a five-column primary key in InitClass, and
' re-binds its cached column fields through InitVars whenever the columns come from
' deserialization or cloning rather than InitClass. GetTypedTableSchema lets XML serialization
' describe the table while adding the dataset schema to the shared schema set only once.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable
        Inherits Global.System.Data.TypedTableBase(Of pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
        
        ''' <summary>
        ''' The DataTable calls this for every row it creates (NewRow, Load, Merge,
        ''' deserialization), so every row in this table is the typed row class; the CType casts in
        ''' the event overrides depend on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pv_LorvoVexDailyTBMstEndOfYearRolloverRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row type to expect, keeping it consistent with
        ''' NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
        End Function
        
        ''' <summary>
        ''' Base handlers run first, then the typed event; the backing delegate is checked so the
        ''' wrapper argument object is only allocated when someone has subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangedEvent) Is Nothing) Then
                RaiseEvent pv_LorvoVexDailyTBMstEndOfYearRolloverRowChanged(Me, New pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstEndOfYearRolloverRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change is committed; an exception thrown by a handler here stops the
        ''' row change from taking effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangingEvent) Is Nothing) Then
                RaiseEvent pv_LorvoVexDailyTBMstEndOfYearRolloverRowChanging(Me, New pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstEndOfYearRolloverRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this fires the row is in the Deleted state, so handlers can read its values
        ''' only through DataRowVersion.Original.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pv_LorvoVexDailyTBMstEndOfYearRolloverRowDeletedEvent) Is Nothing) Then
                RaiseEvent pv_LorvoVexDailyTBMstEndOfYearRolloverRowDeleted(Me, New pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstEndOfYearRolloverRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before deletion; a handler that throws here keeps the row from being deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pv_LorvoVexDailyTBMstEndOfYearRolloverRowDeletingEvent) Is Nothing) Then
                RaiseEvent pv_LorvoVexDailyTBMstEndOfYearRolloverRowDeleting(Me, New pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEvent(CType(e.Row,pv_LorvoVexDailyTBMstEndOfYearRolloverRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it Deleted, so a data adapter
        ''' update will not see it as a pending delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removepv_LorvoVexDailyTBMstEndOfYearRolloverRow(ByVal row As pv_LorvoVexDailyTBMstEndOfYearRolloverRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for XML serialization: returns a complex type whose content is any
        ''' number of XML Schema elements followed by a DiffGram element, tagged with fixed
        ''' attributes naming the dataset namespace and this table type, and registers the full
        ''' dataset schema in xs unless an identical copy is already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance supplies the namespace and serializable schema; none of
            ' its data is used.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Optional, unbounded elements from the XML Schema namespace let an inline schema
            ' precede the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one DiffGram element
            ' carrying the rows.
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
            attribute2.FixedValue = "pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when a schema with the same target namespace is already registered is a byte
            ' comparison needed to avoid adding a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once and reused against every candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 discards the previous candidate's bytes so each comparison
                        ' starts from an empty stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different lengths reject a candidate without reading bytes; for example,
                        ' 4000 against 4012 bytes skips straight to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams in step while their bytes agree; reaching the
                            ' end of s1 is taken as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' Returning here leaves xs unchanged, since an equal schema is
                                ' already registered.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is new or no registered schema matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoAAACPExpoHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAACPExpoHstRow)
        
        ''' <summary>
        ''' Cached column references, filled by InitClass on construction or by InitVars after
        ''' deserialization and Clone; the typed properties below return these fields directly.
        ''' </summary>
        Private columnArchieveDate As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnTranType As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnCummAmount As Global.System.Data.DataColumn
        
        Private columnCummBrokerage As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass so the columns and constraint are created on a named
        ''' table, and BeginInit/EndInit bracket that setup as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoAAACPExpoHst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table; CaseSensitive, Locale and Namespace
        ''' are set only when they differ from the owning DataSet's, so otherwise the table keeps
        ''' following the dataset's values. Locales are compared by their string names.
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
        ''' The base constructor restores columns from the serialized data, so InitVars only
        ''' re-binds the fields by name; running InitClass here would try to add the same columns
        ''' again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column, useful for Select filters, expressions and column-based
        ''' lookups; it is Nothing until InitClass or InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ArchieveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArchieveDate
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
        Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CummAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCummAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CummBrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCummBrokerage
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
        ''' Browsable(false) hides this from property grids; the count includes rows marked Deleted
        ''' that have not yet been accepted.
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
        ''' Positional access over Rows with a cast to the typed row; an out-of-range index throws
        ''' from the underlying collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAACPExpoHstRow
            Get
                Return CType(Me.Rows(index),BoAAACPExpoHstRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging and OnRowChanged below with the typed row and the change
        ''' action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAACPExpoHstRowChanging As BoAAACPExpoHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAACPExpoHstRowChanged As BoAAACPExpoHstRowChangeEventHandler
        
        ''' <summary>
        ''' The row must have been created by this table, for example through NewBoAAACPExpoHstRow;
        ''' adding a row that belongs to another table throws, and the key constraint is checked on
        ''' add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAACPExpoHstRow(ByVal row As BoAAACPExpoHstRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' ItemArray assigns positionally, so the array order must match the column order in
        ''' InitClass: ArchieveDate goes to column 0 and so on through KeyInDate at column 8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAACPExpoHstRow(ByVal ArchieveDate As Date, ByVal qFundCode As String, ByVal qCPCode As String, ByVal TranType As String, ByVal qProductType As String, ByVal CummAmount As Decimal, ByVal CummBrokerage As Decimal, ByVal KeyInBy As String, ByVal KeyInDate As Date) As BoAAACPExpoHstRow
            Dim rowBoAAACPExpoHstRow As BoAAACPExpoHstRow = CType(Me.NewRow,BoAAACPExpoHstRow)
            Dim columnValuesArray() As Object = New Object() {ArchieveDate, qFundCode, qCPCode, TranType, qProductType, CummAmount, CummBrokerage, KeyInBy, KeyInDate}
            rowBoAAACPExpoHstRow.ItemArray = columnValuesArray
            ' A second row with the same ArchieveDate, qFundCode, qCPCode, TranType and
            ' qProductType fails here with a ConstraintException, because those five columns form
            ' the primary key.
            Me.Rows.Add(rowBoAAACPExpoHstRow)
            Return rowBoAAACPExpoHstRow
        End Function
        
        ''' <summary>
        ''' Looks up by the primary key built in InitClass; the values must follow key column order,
        ''' and Nothing is returned when no row matches, for example a date whose qFundCode/qCPCode
        ''' pair was never added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByArchieveDateqFundCodeqCPCodeTranTypeqProductType(ByVal ArchieveDate As Date, ByVal qFundCode As String, ByVal qCPCode As String, ByVal TranType As String, ByVal qProductType As String) As BoAAACPExpoHstRow
            Return CType(Me.Rows.Find(New Object() {ArchieveDate, qFundCode, qCPCode, TranType, qProductType}),BoAAACPExpoHstRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance created through CreateInstance, but
        ''' its columns are new objects, so InitVars must re-point the cached fields; without it the
        ''' clone's column properties would refer to this table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoAAACPExpoHstDataTable = CType(MyBase.Clone,BoAAACPExpoHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Ensures Clone and Copy in the base class produce this typed table, which the CType in
        ''' Clone relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoAAACPExpoHstDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds each field by column name; a name absent from Columns leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnArchieveDate = MyBase.Columns("ArchieveDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnTranType = MyBase.Columns("TranType")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnCummAmount = MyBase.Columns("CummAmount")
            Me.columnCummBrokerage = MyBase.Columns("CummBrokerage")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        ''' <summary>
        ''' Column creation order fixes ItemArray positions used by the value-based
        ''' AddBoAAACPExpoHstRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnArchieveDate = New Global.System.Data.DataColumn("ArchieveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchieveDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnTranType = New Global.System.Data.DataColumn("TranType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranType)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnCummAmount = New Global.System.Data.DataColumn("CummAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCummAmount)
            Me.columnCummBrokerage = New Global.System.Data.DataColumn("CummBrokerage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCummBrokerage)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' The final true makes this unique constraint the table's primary key, which backs
            ' Rows.Find and rejects duplicate five-column keys.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnArchieveDate, Me.columnqFundCode, Me.columnqCPCode, Me.columnTranType, Me.columnqProductType}, true))
            ' Every column rejects DBNull and no defaults are given, so a row from
            ' NewBoAAACPExpoHstRow must have all nine values set before it is added, or the add
            ' throws.
            Me.columnArchieveDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            ' MaxLength limits, 15 here and 20, 3, 3 and 20 below, make assigning a longer string
            ' throw an ArgumentException instead of truncating.
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnTranType.AllowDBNull = false
            Me.columnTranType.MaxLength = 3
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            Me.columnCummAmount.AllowDBNull = false
            Me.columnCummBrokerage.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' The returned row is detached and carries this table's schema; it is stored only after
        ''' AddBoAAACPExpoHstRow is called with it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoAAACPExpoHstRow() As BoAAACPExpoHstRow
            Return CType(Me.NewRow,BoAAACPExpoHstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoAAACPExpoHstRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoAAACPExpoHstRow)
        End Function
        
        ''' <summary>
        ''' Same forwarding pattern as the other table: base handlers first, then the typed event
        ''' when it has subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BoAAACPExpoHstRowChangedEvent) Is Nothing) Then
                RaiseEvent BoAAACPExpoHstRowChanged(Me, New BoAAACPExpoHstRowChangeEvent(CType(e.Row,BoAAACPExpoHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the change is committed, so a handler can still stop it by throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoAAACPExpoHstRowChangingEvent) Is Nothing) Then
                RaiseEvent BoAAACPExpoHstRowChanging(Me, New BoAAACPExpoHstRowChangeEvent(CType(e.Row,BoAAACPExpoHstRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
