' Defines two typed tables inside the DsProGenBo data set: one holding dated per-GL debit and
' credit rows, the other holding a single TotFXGainsAmt column. Each table builds its columns in
' InitClass, and InitVars later re-reads the same columns by name into its cached fields after a
' clone or deserialization. Row factories, adders and removers wrap the base DataTable calls and
' cast rows to the typed row classes. Base row events are re-raised as typed events. The shared
' schema method gives XML serialization a table schema while registering the data set's own schema
' with the caller's set at most once.
Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexDailyTrialBalanceMstGenerateTBDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexDailyTrialBalanceMstGenerateTBRow)
            
            ''' <summary>
            ''' Typed counterparts of the base row events, raised from the On* overrides below only
            ''' when at least one handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGenerateTBRowChanged As pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGenerateTBRowDeleting As pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGenerateTBRowDeleted As pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row already made by NewpLorvoVexDailyTrialBalanceMstGenerateTBRow;
            ''' Rows.Add throws if the row already belongs to this or another table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexDailyTrialBalanceMstGenerateTBRow(ByVal row As pLorvoVexDailyTrialBalanceMstGenerateTBRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one step; the returned row is already attached, so its
            ''' ReadOnly columns can no longer be edited through it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexDailyTrialBalanceMstGenerateTBRow(ByVal TBDate As Date, ByVal GLCode As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal ShortGL As String, ByVal DebitAmt As Decimal, ByVal CreditAmt As Decimal) As pLorvoVexDailyTrialBalanceMstGenerateTBRow
                Dim rowpLorvoVexDailyTrialBalanceMstGenerateTBRow As pLorvoVexDailyTrialBalanceMstGenerateTBRow = CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstGenerateTBRow)
                ' Values are matched to columns by position, so this order must stay identical to
                ' the Columns.Add order in InitClass; for example passing DebitAmt 250D and
                ' CreditAmt 0D fills the sixth and seventh columns.
                Dim columnValuesArray() As Object = New Object() {TBDate, GLCode, qFundCode, qCurrencyCode, ShortGL, DebitAmt, CreditAmt}
                ' ItemArray is set while the row is still detached, which is why the ReadOnly
                ' columns TBDate, qCurrencyCode, ShortGL, DebitAmt and CreditAmt accept values
                ' here but would throw once the row is in the table.
                rowpLorvoVexDailyTrialBalanceMstGenerateTBRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpLorvoVexDailyTrialBalanceMstGenerateTBRow)
                Return rowpLorvoVexDailyTrialBalanceMstGenerateTBRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into an instance from CreateInstance; InitVars then
            ''' points the cached column fields at the clone's own columns so the typed accessors do
            ''' not keep referring to the original table's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As pLorvoVexDailyTrialBalanceMstGenerateTBDataTable = CType(MyBase.Clone,pLorvoVexDailyTrialBalanceMstGenerateTBDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base class create clones and copies as this typed table instead of a plain
            ''' DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pLorvoVexDailyTrialBalanceMstGenerateTBDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name after the columns already exist, as after Clone or
            ''' deserialization; a name not found leaves its field Nothing, so these names must
            ''' match the ones used in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTBDate = MyBase.Columns("TBDate")
                Me.columnGLCode = MyBase.Columns("GLCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnShortGL = MyBase.Columns("ShortGL")
                Me.columnDebitAmt = MyBase.Columns("DebitAmt")
                Me.columnCreditAmt = MyBase.Columns("CreditAmt")
            End Sub
            
            ''' <summary>
            ''' Creates the seven columns for a fresh table; the Add order fixes the column
            ''' positions that the value-list Add overload relies on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnTBDate = New Global.System.Data.DataColumn("TBDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBDate)
                Me.columnGLCode = New Global.System.Data.DataColumn("GLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnShortGL = New Global.System.Data.DataColumn("ShortGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShortGL)
                Me.columnDebitAmt = New Global.System.Data.DataColumn("DebitAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAmt)
                Me.columnCreditAmt = New Global.System.Data.DataColumn("CreditAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAmt)
                ' ReadOnly is enforced only on rows already in the table, so these five values can
                ' be set only while building a row; GLCode and qFundCode stay editable afterwards.
                Me.columnTBDate.ReadOnly = true
                ' MaxLength applies to string columns; assigning a GLCode longer than 25
                ' characters or a qFundCode longer than 15 raises an exception instead of
                ' truncating.
                Me.columnGLCode.MaxLength = 25
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.ReadOnly = true
                Me.columnqCurrencyCode.MaxLength = 200
                Me.columnShortGL.ReadOnly = true
                Me.columnShortGL.MaxLength = 200
                Me.columnDebitAmt.ReadOnly = true
                Me.columnCreditAmt.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema; it is not part of Rows until passed
            ''' to the row-taking Add overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexDailyTrialBalanceMstGenerateTBRow() As pLorvoVexDailyTrialBalanceMstGenerateTBRow
                Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstGenerateTBRow)
            End Function
            
            ''' <summary>
            ''' Called by the base NewRow, so every row this table creates is the typed row class;
            ''' the CType casts in this class depend on that.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pLorvoVexDailyTrialBalanceMstGenerateTBRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type the table holds, consistent with
            ''' NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pLorvoVexDailyTrialBalanceMstGenerateTBRow)
            End Function
            
            ''' <summary>
            ''' Runs the base handling first so the plain RowChanged event fires, then wraps the row
            ''' and action in the typed event arguments for typed listeners.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGenerateTBRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGenerateTBRowChanged(Me, New pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGenerateTBRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the change is committed, so a handler that throws here can stop the
            ''' change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGenerateTBRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGenerateTBRowChanging(Me, New pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGenerateTBRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is marked deleted; e.Action carries the DataRowAction from the
            ''' base event unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGenerateTBRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGenerateTBRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGenerateTBRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the delete takes effect, giving handlers a chance to veto by throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGenerateTBRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGenerateTBRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGenerateTBRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table entirely rather than leaving it in the
            ''' Deleted state, so no delete is left pending for later change tracking.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexDailyTrialBalanceMstGenerateTBRow(ByVal row As pLorvoVexDailyTrialBalanceMstGenerateTBRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema for this table: a complex type whose sequence accepts any
            ''' schema content and a diffgram, tagged with the data set's namespace and the table
            ''' type name, while making sure the data set's full schema is present in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' The schema wildcard may appear zero or unbounded times.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram wildcard must appear at least once and has no upper limit set here.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes let a reader recover which data set namespace and which typed
                ' table this schema describes.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexDailyTrialBalanceMstGenerateTBDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema with the same target namespace may already be registered, for example
                ' by another table of the same data set; in that case the method checks whether
                ' one of them is byte-for-byte identical before adding.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The data set schema is written once to s1; each candidate is rewritten
                        ' into s2 after truncating it to zero.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only schemas of equal serialized length can match, so unequal
                            ' lengths skip the byte scan entirely.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first differing byte
                                ' or at the end; for two 1,000-byte schemas that differ at byte
                                ' 400, Position stops short of 1,000.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the
                                ' identical schema is already in xs and the method returns without
                                ' adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the method returns early
                        ' from the loop or an exception occurs while writing.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no registered schema matched exactly,
                ' so the data set schema is added here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexSettlementTrnSelectSumGainsDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexSettlementTrnSelectSumGainsRow)
            
            ''' <summary>
            ''' Backing field for the table's single column; it is set by InitClass on construction
            ''' and by InitVars after deserialization.
            ''' </summary>
            Private columnTotFXGainsAmt As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty table named pLorvoVexSettlementTrnSelectSumGains; InitClass runs
            ''' between BeginInit and EndInit so the column setup is applied as one initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexSettlementTrnSelectSumGains"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table but no columns or rows; it reads
            ''' table.DataSet, so the source table must belong to a data set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source overrides
                ' its data set's value, so otherwise this table keeps following whatever data set
                ' it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names rather than by reference.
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
            ''' Deserialization constructor; the base restores the columns from the stream, so only
            ''' InitVars is needed to rebind the cached column field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Exposes the column object for use in expressions, sorting or lookups without
            ''' repeating the column name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotFXGainsAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotFXGainsAmt
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from design-time property browsing; returns the same value as Rows.Count.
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
            ''' Indexes the row collection by position and casts to the typed row; an index outside
            ''' 0 to Count minus 1 throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexSettlementTrnSelectSumGainsRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexSettlementTrnSelectSumGainsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed events for this table, following the same pattern as the first table: raised
            ''' only when a handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnSelectSumGainsRowChanging As pLorvoVexSettlementTrnSelectSumGainsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnSelectSumGainsRowChanged As pLorvoVexSettlementTrnSelectSumGainsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettlementTrnSelectSumGainsRowDeleting As pLorvoVexSettlementTrnSelectSumGainsRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
