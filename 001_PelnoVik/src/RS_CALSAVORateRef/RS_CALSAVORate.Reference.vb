' Defines typed DataTable classes nested in the dsCALSAVOAccounting DataSet: the tail of the
' LorvoVexFeeAccrualTempTrn table (typed row creation, typed change and delete events, XML schema
' support) and the whole LorvoVexFeeAccrualTrnHst table with its eleven columns. For
' LorvoVexFeeAccrualTrnHst, the constructor runs InitClass to build columns and a four-column
' primary key, and InitVars rebinds the cached column fields after cloning or deserialization.
' Rows reach the table through the Add overloads, are looked up by key with FindBy…, and every row
' the base DataTable materializes passes through NewRowFromBuilder, so casts to the typed row
' class hold. Each base row event is forwarded as a typed event, but only when a handler is
' attached.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexFeeAccrualTempTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexFeeAccrualTempTrnRow)
        
        ''' <summary>
        ''' Base NewRow builds the row through the NewRowFromBuilder override below, so this cast
        ''' cannot fail; the returned row is detached and stays outside the table until it is added
        ''' to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLorvoVexFeeAccrualTempTrnRow() As LorvoVexFeeAccrualTempTrnRow
            Return CType(Me.NewRow,LorvoVexFeeAccrualTempTrnRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it creates a row (NewRow, loading, adding by
        ''' values), which is what makes every row in this table a LorvoVexFeeAccrualTempTrnRow and
        ''' keeps the casts in this class valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LorvoVexFeeAccrualTempTrnRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, so arrays of rows it allocates have the
        ''' typed element type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LorvoVexFeeAccrualTempTrnRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first so plain DataTable.RowChanged subscribers are notified
        ''' before typed ones; the typed event is raised only when its backing delegate is set,
        ''' which avoids allocating the event args when nobody listens. e.Action is passed through
        ''' unchanged (for example Add, Change or Commit).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LorvoVexFeeAccrualTempTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualTempTrnRowChanged(Me, New LorvoVexFeeAccrualTempTrnRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTempTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change is stored, so a typed handler still sees the row's values as
        ''' they were before the edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexFeeAccrualTempTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualTempTrnRowChanging(Me, New LorvoVexFeeAccrualTempTrnRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTempTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' After deletion the row's current values can no longer be read, so a handler that needs
        ''' the data must ask for the Original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexFeeAccrualTempTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualTempTrnRowDeleted(Me, New LorvoVexFeeAccrualTempTrnRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTempTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row's current values can still be read, before it is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexFeeAccrualTempTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexFeeAccrualTempTrnRowDeleting(Me, New LorvoVexFeeAccrualTempTrnRowChangeEvent(CType(e.Row,LorvoVexFeeAccrualTempTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted
        ''' the way Delete does, so no delete is left pending for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexFeeAccrualTempTrnRow(ByVal row As LorvoVexFeeAccrualTempTrnRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema for the table type: a sequence of any number of XML Schema
        ''' elements followed by one diffgram element, plus fixed attributes naming the DataSet
        ''' namespace and table class. It also makes sure the DataSet's schema is in xs, adding it
        ''' only when no schema already there under the same target namespace passes the byte
        ''' comparison below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet is built only to read its Namespace and its serializable schema; it
            ' holds no rows.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs, so zero or
            ' more schema elements may appear; Lax processing validates them only where a matching
            ' schema is known.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs keeps its default of 1 here, so exactly one diffgram element is expected
            ' after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attribute values let a reader of the schema match it to this DataSet's
            ' namespace and, on the next attribute, to this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexFeeAccrualTempTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds schemas for this target namespace is a comparison needed;
            ' otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1; each candidate is serialized
                    ' into s2 and compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated before each write
                        ' to keep bytes from an earlier schema out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are a cheap first filter; streams of different length are
                        ' skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are rewound and read in step; the loop stops at the end
                            ' of s1 or at the first byte pair that differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 was read to its end, the candidate is taken as already
                            ' registered and the type is returned without adding the schema a
                            ' second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate passed the comparison, so xs
            ' gains the DataSet schema exactly once per call.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LorvoVexFeeAccrualTrnHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexFeeAccrualTrnHstRow)
        
        ''' <summary>
        ''' Column fields are cached references into Columns: InitClass creates them for a new
        ''' table, and InitVars looks them up again by name after Clone or deserialization.
        ''' </summary>
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnAccDate As Global.System.Data.DataColumn
        
        Private columnqFeeType As Global.System.Data.DataColumn
        
        Private columnJouDesc As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnBaseAmount As Global.System.Data.DataColumn
        
        Private columnBFBaseAmount As Global.System.Data.DataColumn
        
        Private columnAmount As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnTaxAmount As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name, then builds the columns and key between BeginInit and EndInit, so
        ''' the whole schema is in place before the table is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LorvoVexFeeAccrualTrnHst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but creates no columns; table must
        ''' belong to a DataSet, because table.DataSet is read without a null check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value, so a table that inherited them keeps inheriting them.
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
        ''' The serialization constructor lets the base restore the columns from info, so InitClass
        ''' is not run; InitVars only rebinds the cached fields to those restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the cached field; it is Nothing if InitClass or InitVars
        ''' has not bound a column of that name.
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
        Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccDate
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
        Public ReadOnly Property JouDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJouDesc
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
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
        Public ReadOnly Property TaxAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxAmount
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count; Browsable(false) keeps it out of designer property grids.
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
        ''' Index is checked by Rows, so an index outside 0 to Count-1 throws there; the cast holds
        ''' because every row is created through NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexFeeAccrualTrnHstRow
            Get
                Return CType(Me.Rows(index),LorvoVexFeeAccrualTrnHstRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised only when a handler is attached, following the same
        ''' pattern as the OnRow overrides above.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexFeeAccrualTrnHstRowChanging As LorvoVexFeeAccrualTrnHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexFeeAccrualTrnHstRowChanged As LorvoVexFeeAccrualTrnHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexFeeAccrualTrnHstRowDeleting As LorvoVexFeeAccrualTrnHstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LorvoVexFeeAccrualTrnHstRowDeleted As LorvoVexFeeAccrualTrnHstRowChangeEventHandler
        
        ''' <summary>
        ''' Row should come from this table's NewRow; adding enforces the constraints, so a
        ''' duplicate key or a null in a non-nullable column throws and the row is not added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLorvoVexFeeAccrualTrnHstRow(ByVal row As LorvoVexFeeAccrualTrnHstRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call; values are matched to columns purely by position, so
        ''' this argument order must stay aligned with the column order in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddLorvoVexFeeAccrualTrnHstRow(ByVal qFundCode As String, ByVal AccDate As Date, ByVal qFeeType As String, ByVal JouDesc As String, ByVal qCurrencyCode As String, ByVal BaseAmount As Decimal, ByVal BFBaseAmount As Decimal, ByVal Amount As Decimal, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal TaxAmount As Decimal) As LorvoVexFeeAccrualTrnHstRow
            Dim rowLorvoVexFeeAccrualTrnHstRow As LorvoVexFeeAccrualTrnHstRow = CType(Me.NewRow,LorvoVexFeeAccrualTrnHstRow)
            ' Position 0 is qFundCode, 1 AccDate, through 10 TaxAmount; inserting a column in
            ' InitClass without updating this array would shift every later value into the wrong
            ' column.
            Dim columnValuesArray() As Object = New Object() {qFundCode, AccDate, qFeeType, JouDesc, qCurrencyCode, BaseAmount, BFBaseAmount, Amount, KeyInDate, KeyInBy, TaxAmount}
            rowLorvoVexFeeAccrualTrnHstRow.ItemArray = columnValuesArray
            ' The ItemArray is assigned before Rows.Add, so the length and null checks apply on
            ' insert, and a duplicate of the four key values throws here.
            Me.Rows.Add(rowLorvoVexFeeAccrualTrnHstRow)
            Return rowLorvoVexFeeAccrualTrnHstRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the primary key set up by Constraint1 in InitClass; key values must
        ''' be given in key column order (qFundCode, AccDate, qFeeType, qCurrencyCode), and Nothing
        ''' is returned when no row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundCodeAccDateqFeeTypeqCurrencyCode(ByVal qFundCode As String, ByVal AccDate As Date, ByVal qFeeType As String, ByVal qCurrencyCode As String) As LorvoVexFeeAccrualTrnHstRow
            Return CType(Me.Rows.Find(New Object() {qFundCode, AccDate, qFeeType, qCurrencyCode}),LorvoVexFeeAccrualTrnHstRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but no rows; InitVars then points the cached fields at
        ''' the clone's own columns, so the typed properties do not refer back to this table's
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LorvoVexFeeAccrualTrnHstDataTable = CType(MyBase.Clone,LorvoVexFeeAccrualTrnHstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base Clone and Copy to get an instance of the typed class instead of a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LorvoVexFeeAccrualTrnHstDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name; the Columns indexer returns Nothing for a missing name, so
        ''' a renamed column leaves its field Nothing without raising an error here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnAccDate = MyBase.Columns("AccDate")
            Me.columnqFeeType = MyBase.Columns("qFeeType")
            Me.columnJouDesc = MyBase.Columns("JouDesc")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnBaseAmount = MyBase.Columns("BaseAmount")
            Me.columnBFBaseAmount = MyBase.Columns("BFBaseAmount")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnTaxAmount = MyBase.Columns("TaxAmount")
        End Sub
        
        ''' <summary>
        ''' Columns are added in the order that AddLorvoVexFeeAccrualTrnHstRow relies on, and the
        ''' key and per-column rules are applied after all columns exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            Me.columnqFeeType = New Global.System.Data.DataColumn("qFeeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFeeType)
            Me.columnJouDesc = New Global.System.Data.DataColumn("JouDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJouDesc)
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnBaseAmount = New Global.System.Data.DataColumn("BaseAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseAmount)
            Me.columnBFBaseAmount = New Global.System.Data.DataColumn("BFBaseAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFBaseAmount)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnTaxAmount = New Global.System.Data.DataColumn("TaxAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAmount)
            ' The true argument makes this four-column unique constraint the table's primary key,
            ' which FindBy… depends on. Two rows with qFundCode "A", the same AccDate, qFeeType
            ' "X" and qCurrencyCode "USD" clash, while changing any one of the four values makes
            ' them distinct.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode, Me.columnAccDate, Me.columnqFeeType, Me.columnqCurrencyCode}, true))
            ' Every column is set non-nullable, so rows must fill all eleven values before they
            ' can be added.
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnAccDate.AllowDBNull = false
            Me.columnqFeeType.AllowDBNull = false
            Me.columnqFeeType.MaxLength = 20
            Me.columnJouDesc.AllowDBNull = false
            Me.columnJouDesc.MaxLength = 250
            Me.columnqCurrencyCode.AllowDBNull = false
            ' String lengths are checked when a value is set: a four-character qCurrencyCode
            ' throws, while three characters are accepted; the other string columns are capped at
            ' 15, 20, 250 and 50 characters.
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnBaseAmount.AllowDBNull = false
            Me.columnBFBaseAmount.AllowDBNull = false
            Me.columnAmount.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            ' TaxAmount is the last column, matching the last position of the value array in
            ' AddLorvoVexFeeAccrualTrnHstRow.
            Me.columnTaxAmount.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
End Namespace
