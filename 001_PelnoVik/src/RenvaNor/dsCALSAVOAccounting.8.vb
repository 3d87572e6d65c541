' Holds typed tables nested in the dsCALSAVOAccounting data set: a two-column lookup keyed by a
' non-null code of at most six characters, and a report table spRptDEWithDist with nineteen column
' fields. InitClass builds the columns, and InitVars rebinds the column fields by name when a
' table comes from Clone or deserialization, so the typed column accessors only work after one of
' them has run. Rows are made through NewRow, which the base class routes through
' NewRowFromBuilder to get typed rows. Base row-change notifications are passed on as typed
' events, and GetTypedTableSchema supplies the XML schema used when a table is serialized by
' itself.
Option Strict Off
Option Explicit On

Namespace RenvaNor
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pBoAAAGLChartCalsavoSelectForMJDataTable
            Inherits TypedTableBase(Of pBoAAAGLChartCalsavoSelectForMJRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting before a row is deleted, after the base DataTable has
            ''' notified its own RowDeleting handlers; handlers get the typed row and the action.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAGLChartCalsavoSelectForMJRowDeleting As pBoAAAGLChartCalsavoSelectForMJRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the deletion has happened, so the row passed to
            ''' handlers is already in the Deleted state.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pBoAAAGLChartCalsavoSelectForMJRowDeleted As pBoAAAGLChartCalsavoSelectForMJRowChangeEventHandler
            
            ''' <summary>
            ''' Appends a row that the caller built, normally from
            ''' NewpBoAAAGLChartCalsavoSelectForMJRow; the unique key and non-null rules from
            ''' InitClass are checked here and can throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpBoAAAGLChartCalsavoSelectForMJRow(ByVal row As pBoAAAGLChartCalsavoSelectForMJRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and appends a row in one call: values go by position, so the array order must
            ''' match the column order that InitClass adds. A duplicate qGLCode breaks the primary
            ''' key, and a null value or a code longer than six characters is rejected, so the add
            ''' throws rather than leaving a bad row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpBoAAAGLChartCalsavoSelectForMJRow(ByVal qGLCode As String, ByVal Description As String) As pBoAAAGLChartCalsavoSelectForMJRow
                ' NewRow goes through NewRowFromBuilder, which is why the cast to the typed row
                ' succeeds.
                Dim rowpBoAAAGLChartCalsavoSelectForMJRow As pBoAAAGLChartCalsavoSelectForMJRow = CType(Me.NewRow,pBoAAAGLChartCalsavoSelectForMJRow)
                Dim columnValuesArray() As Object = New Object() {qGLCode, Description}
                rowpBoAAAGLChartCalsavoSelectForMJRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpBoAAAGLChartCalsavoSelectForMJRow)
                Return rowpBoAAAGLChartCalsavoSelectForMJRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches the table's primary key, which InitClass sets to qGLCode alone,
            ''' so the array holds one value; for example, FindByqGLCode("1000") returns the row
            ''' with that code, or Nothing if there is none.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqGLCode(ByVal qGLCode As String) As pBoAAAGLChartCalsavoSelectForMJRow
                Return CType(Me.Rows.Find(New Object() {qGLCode}),pBoAAAGLChartCalsavoSelectForMJRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance from CreateInstance, but the
            ''' clone's column fields are still unset, so InitVars must run before any typed
            ''' accessor is used on it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pBoAAAGLChartCalsavoSelectForMJDataTable = CType(MyBase.Clone,pBoAAAGLChartCalsavoSelectForMJDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this when it needs an empty table of the same type, as in
            ''' Clone, so the result is this typed class and not a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pBoAAAGLChartCalsavoSelectForMJDataTable()
            End Function
            
            ''' <summary>
            ''' Looks the columns up by name in the existing collection instead of creating them; if
            ''' a name is absent, the indexer returns Nothing and the matching field stays Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqGLCode = MyBase.Columns("qGLCode")
                Me.columnDescription = MyBase.Columns("Description")
            End Sub
            
            ''' <summary>
            ''' The order of the Columns.Add calls fixes the positions that ItemArray uses in the
            ''' value-based Add method, so reordering them changes which value lands in which
            ''' column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqGLCode = New DataColumn("qGLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqGLCode)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                ' The last argument marks this constraint as the primary key, which Rows.Find in
                ' FindByqGLCode relies on; without it Find has no key to search.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqGLCode}, true))
                Me.columnqGLCode.AllowDBNull = false
                Me.columnqGLCode.Unique = true
                ' Caps code values at six characters; a seven-character code such as "ABCDEFG" is
                ' refused when it is assigned.
                Me.columnqGLCode.MaxLength = 6
                ' Description is required too, so a row with only a code set cannot be added.
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema; it joins the table only when passed
            ''' to the add method.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpBoAAAGLChartCalsavoSelectForMJRow() As pBoAAAGLChartCalsavoSelectForMJRow
                Return CType(Me.NewRow,pBoAAAGLChartCalsavoSelectForMJRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this to make every new row, so rows come back as
            ''' pBoAAAGLChartCalsavoSelectForMJRow and the CType casts elsewhere hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pBoAAAGLChartCalsavoSelectForMJRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class the row type, which it uses when it creates row arrays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pBoAAAGLChartCalsavoSelectForMJRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first so plain RowChanged handlers run before the typed event; the
            ''' check on the event's backing field skips building event arguments when nobody has
            ''' subscribed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pBoAAAGLChartCalsavoSelectForMJRowChangedEvent) Is Nothing) Then
                    RaiseEvent pBoAAAGLChartCalsavoSelectForMJRowChanged(Me, New pBoAAAGLChartCalsavoSelectForMJRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectForMJRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern as OnRowChanged, for the notice sent before a change is committed; a
            ''' handler that throws here can stop the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pBoAAAGLChartCalsavoSelectForMJRowChangingEvent) Is Nothing) Then
                    RaiseEvent pBoAAAGLChartCalsavoSelectForMJRowChanging(Me, New pBoAAAGLChartCalsavoSelectForMJRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectForMJRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwards the base deleted notice as the typed Deleted event, in the same order as
            ''' the other overrides.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pBoAAAGLChartCalsavoSelectForMJRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pBoAAAGLChartCalsavoSelectForMJRowDeleted(Me, New pBoAAAGLChartCalsavoSelectForMJRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectForMJRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwards the base deleting notice as the typed Deleting event; the base handlers run
            ''' first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pBoAAAGLChartCalsavoSelectForMJRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pBoAAAGLChartCalsavoSelectForMJRowDeleting(Me, New pBoAAAGLChartCalsavoSelectForMJRowChangeEvent(CType(e.Row,pBoAAAGLChartCalsavoSelectForMJRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so
            ''' the table keeps no deleted row that could later be sent back to a database; use the
            ''' row's Delete method when that matters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepBoAAAGLChartCalsavoSelectForMJRow(ByVal row As pBoAAAGLChartCalsavoSelectForMJRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Used through the XmlSchemaProvider mechanism when the table is serialized by itself.
            ''' It describes the table as a sequence of any number of XML Schema elements followed
            ''' by one diffgram element, fixes the namespace and table type name as attributes, and
            ''' adds the data set's schema to xs unless an identical one is already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new data set is made only to read its Namespace and its serializable schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' Zero as the minimum and Decimal.MaxValue as the maximum let this slot hold any
                ' number of schema elements, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram slot must appear at least once; its maximum is left at the default
                ' of one.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the attribute to the data set's namespace ties the table type to that
                ' namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The literal names this table class, so it must match if the class is renamed.
                attribute2.FixedValue = "pBoAAAGLChartCalsavoSelectForMJDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This is the schema the check below compares and, if no match is found, adds to
                ' xs.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already has schemas for this target namespace is a byte comparison
                ' needed; otherwise the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate is written once and reused for every comparison in the
                        ' loop.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' The second stream is reused for each stored schema, so it is emptied
                            ' before each write.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths mean the schemas differ, so the byte loop is
                            ' skipped; for example, 1200 bytes against 1180 moves on to the next
                            ' schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the first differing
                                ' byte or at the end of s1; AndAlso makes sure no byte is read
                                ' once s1 is finished.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already in xs and the type is returned without adding
                                ' it again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no stored schema matched byte for byte, or when the namespace was
                ' absent, so the data set schema is added once.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spRptDEWithDistDataTable
            Inherits TypedTableBase(Of spRptDEWithDistRow)
            
            ''' <summary>
            ''' These column fields back the typed column properties and stay Nothing until
            ''' InitClass or InitVars assigns them.
            ''' </summary>
            Private columnqValDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnDE As DataColumn
            
            Private columnUDI As DataColumn
            
            Private columnYTDDE As DataColumn
            
            Private columnFee As DataColumn
            
            Private columnJournalFee As DataColumn
            
            Private columnDistAmt As DataColumn
            
            Private columnFundPrefix As DataColumn
            
            Private columnFundDesc As DataColumn
            
            Private columnTotalUnits As DataColumn
            
            Private columnUnitsCreated As DataColumn
            
            Private columnUnitsRedeem As DataColumn
            
            Private columnUnitsReinvest As DataColumn
            
            Private columnUnitsBonus As DataColumn
            
            Private columnMngFee As DataColumn
            
            Private columnTrusteeFee As DataColumn
            
            Private columnExDistFeeAdj As DataColumn
            
            Private columnRFee As DataColumn
            
            ''' <summary>
            ''' The table name is set before InitClass builds the columns, and BeginInit/EndInit
            ''' bracket that setup so the column and constraint work is completed together at
            ''' EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spRptDEWithDist"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table without building any columns.
            ''' CaseSensitive, Locale and Namespace are copied only where they differ from the
            ''' source table's data set, so the others stay inherited; the source must belong to a
            ''' DataSet because table.DataSet is read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString, not by object identity.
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
            ''' The base constructor restores the schema and rows from the serialized data; InitVars
            ''' then binds the column fields to the restored columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns a cached field, so it gives Nothing if read before
            ''' InitClass or InitVars has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qValDateColumn() As DataColumn
                Get
                    Return Me.columnqValDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEColumn() As DataColumn
                Get
                    Return Me.columnDE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UDIColumn() As DataColumn
                Get
                    Return Me.columnUDI
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property YTDDEColumn() As DataColumn
                Get
                    Return Me.columnYTDDE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FeeColumn() As DataColumn
                Get
                    Return Me.columnFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property JournalFeeColumn() As DataColumn
                Get
                    Return Me.columnJournalFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DistAmtColumn() As DataColumn
                Get
                    Return Me.columnDistAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundPrefixColumn() As DataColumn
                Get
                    Return Me.columnFundPrefix
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundDescColumn() As DataColumn
                Get
                    Return Me.columnFundDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalUnitsColumn() As DataColumn
                Get
                    Return Me.columnTotalUnits
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsCreatedColumn() As DataColumn
                Get
                    Return Me.columnUnitsCreated
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsRedeemColumn() As DataColumn
                Get
                    Return Me.columnUnitsRedeem
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsReinvestColumn() As DataColumn
                Get
                    Return Me.columnUnitsReinvest
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsBonusColumn() As DataColumn
                Get
                    Return Me.columnUnitsBonus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngFeeColumn() As DataColumn
                Get
                    Return Me.columnMngFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeeColumn() As DataColumn
                Get
                    Return Me.columnTrusteeFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExDistFeeAdjColumn() As DataColumn
                Get
                    Return Me.columnExDistFeeAdj
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RFeeColumn() As DataColumn
                Get
                    Return Me.columnRFee
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from property grids by Browsable(false); it is the same as Rows.Count, which
            ''' still counts rows marked Deleted until their changes are accepted.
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
            ''' The index is zero-based and goes straight to Rows, so an index outside 0 to Count -
            ''' 1 throws; the cast assumes every row in the table is a spRptDEWithDistRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spRptDEWithDistRow
                Get
                    Return CType(Me.Rows(index),spRptDEWithDistRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of the base RowChanging event: handlers get the spRptDEWithDistRow
            ''' and the action, with no cast needed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRptDEWithDistRowChanging As spRptDEWithDistRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of the base RowChanged event, raised after a change to a
            ''' spRptDEWithDistRow has been applied.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spRptDEWithDistRowChanged As spRptDEWithDistRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
