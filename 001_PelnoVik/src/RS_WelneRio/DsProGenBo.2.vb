' Defines strongly typed DataTable members inside the DsProGenBo DataSet: the event forwarding and
' XML schema provider that finish the LorvoVexDailyTrialBalanceMstTBCheck table, and the complete
' TBCashFlagItem table with its five columns. A TBCashFlagItem table gets its columns in one of
' two ways. The public constructor creates them through InitClass. The serialization constructor
' and Clone instead bind the column fields to columns that already exist through InitVars. Rows
' come from NewRowFromBuilder, so NewRow yields TBCashFlagItemRow objects, and each base row event
' is forwarded as a typed event after the base handler runs. Both tables answer XML schema
' requests with a wildcard complex type and add the shared DsProGenBo schema to the caller's set
' unless the comparison loop treats one already there as the same.
Namespace RS_WelneRio
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexDailyTrialBalanceMstTBCheckDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexDailyTrialBalanceMstTBCheckRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event is raised only if it has
            ' subscribers. The cast assumes that every row of this table is a
            ' LorvoVexDailyTrialBalanceMstTBCheckRow.
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexDailyTrialBalanceMstTBCheckRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexDailyTrialBalanceMstTBCheckRowChanging(Me, New LorvoVexDailyTrialBalanceMstTBCheckRowChangeEvent(CType(e.Row,LorvoVexDailyTrialBalanceMstTBCheckRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Calling the base first lets the untyped RowDeleted event reach its handlers before
            ' the typed Deleted event is raised.
            MyBase.OnRowDeleted(e)
            ' The name with the Event suffix is the backing delegate Visual Basic declares for the
            ' event; testing it avoids building the typed argument when nobody has subscribed.
            If (Not (Me.LorvoVexDailyTrialBalanceMstTBCheckRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexDailyTrialBalanceMstTBCheckRowDeleted(Me, New LorvoVexDailyTrialBalanceMstTBCheckRowChangeEvent(CType(e.Row,LorvoVexDailyTrialBalanceMstTBCheckRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting fires before the row is marked deleted, so typed handlers can still read
            ' its current values; an exception from a handler propagates to the caller of Delete.
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexDailyTrialBalanceMstTBCheckRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexDailyTrialBalanceMstTBCheckRowDeleting(Me, New LorvoVexDailyTrialBalanceMstTBCheckRowChangeEvent(CType(e.Row,LorvoVexDailyTrialBalanceMstTBCheckRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLorvoVexDailyTrialBalanceMstTBCheckRow(ByVal row As LorvoVexDailyTrialBalanceMstTBCheckRow)
            ' Rows.Remove takes the row out of the collection instead of leaving it in the Deleted
            ' state, so no pending deletion remains for a later update to a data source.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table: a complex type of two wildcards plus two
        ''' fixed attributes, while the actual column definitions travel in the DsProGenBo schema
        ''' added to the caller's set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard allows zero or more elements from the XML Schema namespace,
            ' validated laxly, so an inline schema may accompany the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires an element in the diffgram namespace, so the table's
            ' data is expected in DataSet diffgram form.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace and tableTypeName attributes identify the owning DataSet's
            ' namespace and this table type to whoever reads the schema.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexDailyTrialBalanceMstTBCheckDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' A new DsProGenBo instance is used only to obtain its full schema, which holds the
            ' column definitions the wildcard type above leaves out.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for the same target namespace, each is serialized
            ' and compared against this one so that an equivalent schema is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 before each Write keeps bytes from the previous candidate
                        ' out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Length is compared first, so a candidate of a different size never
                        ' reaches the byte loop; for example 1200 bytes against 1180 bytes is
                        ' skipped at once.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together, one byte per ReadByte call, until s1
                            ' reaches its end or a read pair differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match, and the type is returned
                            ' without changing the schema set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams whether the loop returns early,
                    ' runs out of candidates, or a Write throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no existing schema was taken as a match, including when the set had
            ' none for this namespace, so the caller can resolve the DsProGenBo types.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TBCashFlagItemDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBCashFlagItemRow)
        
        ''' <summary>
        ''' One field per column; the column properties return these, so InitClass or InitVars must
        ''' assign them before the properties are read.
        ''' </summary>
        Private columnCashFlag As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Holds the currency code column, which InitClass makes required and limits to 3
        ''' characters.
        ''' </summary>
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SCTBAmt, FCTBAmt and ExRate are marked ReadOnly in InitClass, so their values can be
        ''' given while a row is detached but not changed once it belongs to the table.
        ''' </summary>
        Private columnSCTBAmt As Global.System.Data.DataColumn
        
        Private columnFCTBAmt As Global.System.Data.DataColumn
        
        Private columnExRate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name set here is the one used for lookups by name and for the element name
            ' in DataSet XML.
            Me.TableName = "TBCashFlagItem"
            ' BeginInit and EndInit bracket InitClass so the column additions are treated as a
            ' single initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies name, prefix and capacity from the source, but case sensitivity, locale and
        ''' namespace only where the source differs from its DataSet, so otherwise this table keeps
        ''' following its DataSet. The source must belong to a DataSet because its DataSet
        ''' properties are read. No columns are created here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, not by object reference.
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
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CashFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashFlag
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
        Public ReadOnly Property SCTBAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCTBAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FCTBAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCTBAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExRate
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted that have not yet been
        ''' accepted.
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
        ''' Indexes by position, so an index outside 0 to Count-1 throws from the rows collection,
        ''' and rows marked Deleted are still returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBCashFlagItemRow
            Get
                Return CType(Me.Rows(index),TBCashFlagItemRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events are raised by the On overrides below with the row already cast to
        ''' TBCashFlagItemRow and the DataRowAction of the change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TBCashFlagItemRowChanging As TBCashFlagItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TBCashFlagItemRowChanged As TBCashFlagItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TBCashFlagItemRowDeleting As TBCashFlagItemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TBCashFlagItemRowDeleted As TBCashFlagItemRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTBCashFlagItemRow(ByVal row As TBCashFlagItemRow)
            ' Rows.Add throws if the row already belongs to this or another table.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are placed by position, so their order must follow the column order from
        ''' InitClass. For example AddTBCashFlagItemRow(1, "USD", 100D, 100D, "1") fills all five
        ''' columns at once. A Nothing currency code breaks the AllowDBNull rule and a code of four
        ''' characters exceeds MaxLength 3, so either is rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTBCashFlagItemRow(ByVal CashFlag As Short, ByVal qCurrencyCode As String, ByVal SCTBAmt As Decimal, ByVal FCTBAmt As Decimal, ByVal ExRate As String) As TBCashFlagItemRow
            Dim rowTBCashFlagItemRow As TBCashFlagItemRow = CType(Me.NewRow,TBCashFlagItemRow)
            Dim columnValuesArray() As Object = New Object() {CashFlag, qCurrencyCode, SCTBAmt, FCTBAmt, ExRate}
            ' Assigning ItemArray while the row is still detached is what lets the ReadOnly amount
            ' and rate columns receive their values.
            rowTBCashFlagItemRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBCashFlagItemRow)
            Return rowTBCashFlagItemRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies the schema into an instance from CreateInstance, whose column
            ' fields stay empty until InitVars binds them by name.
            Dim cln As TBCashFlagItemDataTable = CType(MyBase.Clone,TBCashFlagItemDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning this type is what lets Clone and Copy produce a TBCashFlagItemDataTable,
            ' which the cast in Clone relies on.
            Return New TBCashFlagItemDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name; if a name is missing, the field stays Nothing and its
            ' column property returns Nothing.
            Me.columnCashFlag = MyBase.Columns("CashFlag")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnSCTBAmt = MyBase.Columns("SCTBAmt")
            Me.columnFCTBAmt = MyBase.Columns("FCTBAmt")
            Me.columnExRate = MyBase.Columns("ExRate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order the positional Add overload fills them, so a change
            ' of order here must be matched there.
            Me.columnCashFlag = New Global.System.Data.DataColumn("CashFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashFlag)
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnSCTBAmt = New Global.System.Data.DataColumn("SCTBAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCTBAmt)
            Me.columnFCTBAmt = New Global.System.Data.DataColumn("FCTBAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCTBAmt)
            Me.columnExRate = New Global.System.Data.DataColumn("ExRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExRate)
            ' Only the currency code is required; the other four columns keep the default that
            ' allows DBNull.
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnSCTBAmt.ReadOnly = true
            Me.columnFCTBAmt.ReadOnly = true
            Me.columnExRate.ReadOnly = true
            Me.columnExRate.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTBCashFlagItemRow() As TBCashFlagItemRow
            ' NewRow returns a detached row holding column defaults; it joins the table only
            ' through AddTBCashFlagItemRow or Rows.Add.
            Return CType(Me.NewRow,TBCashFlagItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow creates rows through this override, which is why the casts to
            ' TBCashFlagItemRow elsewhere in this table succeed.
            Return New TBCashFlagItemRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row type to use when it needs typed storage for rows,
            ' such as row arrays.
            Return GetType(TBCashFlagItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first so untyped RowChanged handlers see the change before the
            ' typed event, which is skipped when it has no subscribers.
            MyBase.OnRowChanged(e)
            If (Not (Me.TBCashFlagItemRowChangedEvent) Is Nothing) Then
                RaiseEvent TBCashFlagItemRowChanged(Me, New TBCashFlagItemRowChangeEvent(CType(e.Row,TBCashFlagItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing handlers run before the change is committed, so an exception from either
            ' the untyped or the typed handler propagates to the code that made the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.TBCashFlagItemRowChangingEvent) Is Nothing) Then
                RaiseEvent TBCashFlagItemRowChanging(Me, New TBCashFlagItemRowChangeEvent(CType(e.Row,TBCashFlagItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBCashFlagItemRowDeletedEvent) Is Nothing) Then
                RaiseEvent TBCashFlagItemRowDeleted(Me, New TBCashFlagItemRowChangeEvent(CType(e.Row,TBCashFlagItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' As in the other table, the typed Deleting event is raised while the row's values can
            ' still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBCashFlagItemRowDeletingEvent) Is Nothing) Then
                RaiseEvent TBCashFlagItemRowDeleting(Me, New TBCashFlagItemRowChangeEvent(CType(e.Row,TBCashFlagItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTBCashFlagItemRow(ByVal row As TBCashFlagItemRow)
            ' Removes the row outright instead of marking it Deleted, so nothing for it remains
            ' among the table's pending changes.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named by the XmlSchemaProviderAttribute on this class, so XmlSerializer calls it to
        ''' describe the table; it builds the same shape as the trial balance table's provider apart
        ''' from the tableTypeName value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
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
            ' This fixed value names this table's type, which is how this schema type differs from
            ' the one the trial balance table returns.
            attribute2.FixedValue = "TBCashFlagItemDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Existing schemas for the DsProGenBo namespace are compared byte by byte, as in the
            ' trial balance table, before anything is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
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
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 has been read to its end, the existing schema is kept and
                            ' only the type is returned.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no existing schema was taken as a match; adding the DataSet schema lets
            ' the caller resolve the table's definition.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
