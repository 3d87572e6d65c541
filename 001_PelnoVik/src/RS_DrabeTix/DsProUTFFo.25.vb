' Defines strongly typed row storage for two tables of the DsProUTFFo data set: a mapping table
' whose row events are forwarded to typed events, and a corporate-event table with 26 typed
' columns. Each table caches its DataColumn objects in private fields, and InitVars binds those
' fields to the table's columns by name; the constructors, deserialization and Clone all depend on
' that binding before the column properties return anything. Rows are added either as prebuilt
' typed rows or from a full set of values, and are looked up by qUTFDeclareID. GetTypedTableSchema
' describes the mapping table for XML schema export and adds the data set's schema to the caller's
' schema set.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TempVVMappingDataTable
        Inherits Global.System.Data.TypedTableBase(Of TempVVMappingRow)
        
        ''' <summary>
        ''' Runs the base DataTable handling first so the row change is complete, then passes the
        ''' same row and action to subscribers as a typed TempVVMappingRow; the CType cast fails if
        ''' a row of another type reaches this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The backing field is Nothing when no handler is attached, so the event-args object
            ' is built only when someone listens.
            If (Not (Me.TempVVMappingRowChangedEvent) Is Nothing) Then
                RaiseEvent TempVVMappingRowChanged(Me, New TempVVMappingRowChangeEvent(CType(e.Row,TempVVMappingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a change is applied, after the base class has done its own pre-change work.
        ''' Handlers receive the row and the pending action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Same guard as in OnRowChanged: the args object is allocated only when a handler is
            ' attached.
            If (Not (Me.TempVVMappingRowChangingEvent) Is Nothing) Then
                RaiseEvent TempVVMappingRowChanging(Me, New TempVVMappingRowChangeEvent(CType(e.Row,TempVVMappingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards the base Deleted notification. At this point the row is in the Deleted state,
        ''' so handlers that read its current column values get a DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TempVVMappingRowDeletedEvent) Is Nothing) Then
                RaiseEvent TempVVMappingRowDeleted(Me, New TempVVMappingRowChangeEvent(CType(e.Row,TempVVMappingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards the Deleting notification while the row's values are still readable, so this is
        ''' where handlers should copy anything they need from it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TempVVMappingRowDeletingEvent) Is Nothing) Then
                RaiseEvent TempVVMappingRowDeleting(Me, New TempVVMappingRowChangeEvent(CType(e.Row,TempVVMappingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' so no pending delete is left for a later data adapter update; call Delete on the row
        ''' when a delete must be sent back to the store.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTempVVMappingRow(ByVal row As TempVVMappingRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type used for this table in schema export: a sequence of any
        ''' number of XML Schema elements followed by at least one diffgram element, plus fixed
        ''' attributes for the data set namespace and the table type name. As a side effect it makes
        ''' sure the data set's own schema is in xs, adding it only when no schema already in xs
        ''' under that target namespace passes the byte comparison below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new, empty data set is created only to read its Namespace and its serializable
            ' schema; no data from any live instance is used.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs, so the
            ' sequence accepts zero or more schema elements.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element must occur at least once, and its MaxOccurs is left at the
            ' default.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attribute values pin both namespace and tableTypeName in the exported schema,
            ' so a reader can tell which typed table the element belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TempVVMappingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The data set's full schema is serialized into s1 once, and every candidate from xs
            ' is compared against these bytes.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Without this check, every call would add another copy of the same schema to xs for
            ' each table that is exported.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' xs.Schemas(namespace) returns all schemas registered under that target
                    ' namespace, so more than one candidate may need to be tested.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for each candidate; truncating it to zero stops bytes from
                        ' a longer earlier schema from surviving into the next comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules out a candidate without reading any bytes, so
                        ' the byte loop runs only for candidates of equal size.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream in step and stops at the end of s1
                            ' or at the first pair that differ. The loop body is empty because
                            ' ReadByte itself advances both positions.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 at its end is treated as a match: the schema counts as already
                            ' present, and the type is returned without adding anything to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit, including the
                    ' early Return inside the loop and any exception from Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema under that namespace or no candidate matched; the data
            ' set schema is added so references to it from the returned type can resolve.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaUTFCorporateEventDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaUTFCorporateEventRow)
        
        ''' <summary>
        ''' Each column field is Nothing until InitVars runs. The matching Column properties return
        ''' the field as it stands, so they return Nothing before then or when InitVars finds no
        ''' column of that name.
        ''' </summary>
        Private columnqUTFDeclareID As Global.System.Data.DataColumn
        
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnqTrnCode As Global.System.Data.DataColumn
        
        Private columnqTranMethod As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The date columns (DeclareDate, ExecuteDate, MaturityDate, KeyInDate, SettleDate) take
        ''' Date values in the value-list overload of AddaaUTFCorporateEventRow.
        ''' </summary>
        Private columnDeclareDate As Global.System.Data.DataColumn
        
        Private columnExecuteDate As Global.System.Data.DataColumn
        
        Private columnRatioType As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' OldUnit1, OldUnit2, NewBonusUnit, NewTotalUnit and Ratio are all passed as Decimal in
        ''' the value-list overload. Price is the one Double among the numeric values.
        ''' </summary>
        Private columnOldUnit1 As Global.System.Data.DataColumn
        
        Private columnOldUnit2 As Global.System.Data.DataColumn
        
        Private columnNewBonusUnit As Global.System.Data.DataColumn
        
        Private columnNewTotalUnit As Global.System.Data.DataColumn
        
        Private columnRatio As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Uploaded, Remarks, ErrDesc, KeyInBy and SettleCurr are passed as strings, next to the
        ''' four q-prefixed text keys at the start of the value list.
        ''' </summary>
        Private columnUploaded As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RoundOption and RoundDecPoint are Short in the value-list overload, as are qTranMethod
        ''' and RatioType. TBasis and CloseCycle are Integer.
        ''' </summary>
        Private columnRoundOption As Global.System.Data.DataColumn
        
        Private columnRoundDecPoint As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnErrDesc As Global.System.Data.DataColumn
        
        Private columnTBasis As Global.System.Data.DataColumn
        
        Private columnCloseCycle As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnSettleDate As Global.System.Data.DataColumn
        
        Private columnSettleCurr As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name first, then brackets InitClass between BeginInit and EndInit, so the
        ''' DataTable holds back its initialization-time checks until the whole column set is built.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaUTFCorporateEvent"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing untyped table. Columns and rows are not
        ''' copied here, and InitVars is not called, so the column fields stay Nothing after this
        ''' constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' table.DataSet is read directly, so the source table must belong to a data set or
            ' this line throws a NullReferenceException.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source's data set. Otherwise this table keeps inheriting them from whatever data
                ' set it joins.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString form, which is the culture name, so two
            ' CultureInfo objects for the same culture count as equal.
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
        ''' Deserialization constructor. The base class restores the columns and rows from info, and
        ''' InitVars then rebinds the column fields by name, because the fields themselves are not
        ''' part of the serialized state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' All the Column properties below expose the cached fields for use in expressions, sorting
        ''' or binding; their values depend on InitVars having run on this instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFDeclareIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqUTFDeclareID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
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
        Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTranMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTranMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DeclareDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeclareDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExecuteDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExecuteDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RatioTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRatioType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OldUnit1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldUnit1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OldUnit2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldUnit2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NewBonusUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewBonusUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NewTotalUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewTotalUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRatio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UploadedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUploaded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RoundOptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoundOption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RoundDecPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoundDecPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ErrDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TBasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBasis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseCycle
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
        Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleCurrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleCurr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides this from property grids. The count includes rows in the Deleted
        ''' state, because they stay in Rows until AcceptChanges removes them.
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
        ''' Indexes Rows by position and casts the row to the typed row. An index outside 0 to
        ''' Count-1 throws. A deleted row is returned as is, but reading its current values throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaUTFCorporateEventRow
            Get
                Return CType(Me.Rows(index),aaUTFCorporateEventRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events. Handlers receive an
        ''' aaUTFCorporateEventRowChangeEventHandler signature instead of the untyped
        ''' DataRowChangeEventArgs.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFCorporateEventRowChanging As aaUTFCorporateEventRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFCorporateEventRowChanged As aaUTFCorporateEventRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFCorporateEventRowDeleting As aaUTFCorporateEventRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaUTFCorporateEventRowDeleted As aaUTFCorporateEventRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row already made with NewRow. Rows.Add throws if the row already belongs to this
        ''' or another table, or if its values break a constraint of this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaUTFCorporateEventRow(ByVal row As aaUTFCorporateEventRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates and adds a row in one call from all 26 values, supplied in the table's column
        ''' order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaUTFCorporateEventRow( _
                    ByVal qUTFDeclareID As String,  _
                    ByVal qStockCode As String,  _
                    ByVal qProductType As String,  _
                    ByVal qTrnCode As String,  _
                    ByVal qTranMethod As Short,  _
                    ByVal DeclareDate As Date,  _
                    ByVal ExecuteDate As Date,  _
                    ByVal RatioType As Short,  _
                    ByVal OldUnit1 As Decimal,  _
                    ByVal OldUnit2 As Decimal,  _
                    ByVal NewBonusUnit As Decimal,  _
                    ByVal NewTotalUnit As Decimal,  _
                    ByVal Ratio As Decimal,  _
                    ByVal Remarks As String,  _
                    ByVal Uploaded As String,  _
                    ByVal RoundOption As Short,  _
                    ByVal RoundDecPoint As Short,  _
                    ByVal MaturityDate As Date,  _
                    ByVal ErrDesc As String,  _
                    ByVal TBasis As Integer,  _
                    ByVal CloseCycle As Integer,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal SettleDate As Date,  _
                    ByVal SettleCurr As String,  _
                    ByVal Price As Double) As aaUTFCorporateEventRow
            ' NewRow is used so the row carries this table's schema and defaults before any values
            ' are assigned.
            Dim rowaaUTFCorporateEventRow As aaUTFCorporateEventRow = CType(Me.NewRow,aaUTFCorporateEventRow)
            ' ItemArray assigns by ordinal: element 0 goes to column 0 and so on. Price, the 26th
            ' element, goes to column index 25. Reordering the parameters or the table's columns
            ' without changing the other to match writes values into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {qUTFDeclareID, qStockCode, qProductType, qTrnCode, qTranMethod, DeclareDate, ExecuteDate, RatioType, OldUnit1, OldUnit2, NewBonusUnit, NewTotalUnit, Ratio, Remarks, Uploaded, RoundOption, RoundDecPoint, MaturityDate, ErrDesc, TBasis, CloseCycle, KeyInDate, KeyInBy, SettleDate, SettleCurr, Price}
            ' Each value is converted to its column's DataType on assignment, so a value that
            ' cannot be converted throws here, before the row is added.
            rowaaUTFCorporateEventRow.ItemArray = columnValuesArray
            ' The row joins the table only after every value is set, so constraints are checked
            ' against the complete row. A violation throws and the row is not added.
            Me.Rows.Add(rowaaUTFCorporateEventRow)
            Return rowaaUTFCorporateEventRow
        End Function
        
        ''' <summary>
        ''' Looks a row up by a single-value key. Rows.Find returns Nothing when no row matches, and
        ''' throws MissingPrimaryKeyException if the table has no primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqUTFDeclareID(ByVal qUTFDeclareID As String) As aaUTFCorporateEventRow
            ' The key is wrapped in a one-element array, so the table's primary key must consist
            ' of exactly one column for the lookup to match.
            Return CType(Me.Rows.Find(New Object() {qUTFDeclareID}),aaUTFCorporateEventRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema without any rows. InitVars then points the clone's
        ''' column fields at the clone's own columns, so the clone's Column properties return the
        ''' clone's columns and not this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaUTFCorporateEventDataTable = CType(MyBase.Clone,aaUTFCorporateEventDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this when it must create a table of the same type, for example
        ''' in Clone or Copy, so the result is typed instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaUTFCorporateEventDataTable()
        End Function
        
        ''' <summary>
        ''' Binds every column field by looking its name up in the Columns collection. A name with
        ''' no column gives Nothing instead of an error, so a renamed column shows up later as a
        ''' Nothing column property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Only the column names matter here, not their positions, so these lookups still
            ' succeed after columns are reordered. The value-list overload of
            ' AddaaUTFCorporateEventRow, by contrast, depends on position.
            Me.columnqUTFDeclareID = MyBase.Columns("qUTFDeclareID")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqTranMethod = MyBase.Columns("qTranMethod")
            Me.columnDeclareDate = MyBase.Columns("DeclareDate")
            Me.columnExecuteDate = MyBase.Columns("ExecuteDate")
            Me.columnRatioType = MyBase.Columns("RatioType")
            Me.columnOldUnit1 = MyBase.Columns("OldUnit1")
            Me.columnOldUnit2 = MyBase.Columns("OldUnit2")
            Me.columnNewBonusUnit = MyBase.Columns("NewBonusUnit")
            Me.columnNewTotalUnit = MyBase.Columns("NewTotalUnit")
            Me.columnRatio = MyBase.Columns("Ratio")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnUploaded = MyBase.Columns("Uploaded")
            Me.columnRoundOption = MyBase.Columns("RoundOption")
            Me.columnRoundDecPoint = MyBase.Columns("RoundDecPoint")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnErrDesc = MyBase.Columns("ErrDesc")
            Me.columnTBasis = MyBase.Columns("TBasis")
            Me.columnCloseCycle = MyBase.Columns("CloseCycle")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnSettleCurr = MyBase.Columns("SettleCurr")
            Me.columnPrice = MyBase.Columns("Price")
        End Sub
        
    End Class
    
End Class
End Namespace
