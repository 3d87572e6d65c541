' Defines part of a typed DataSet with two strongly typed DataTable classes. It finishes the first
' table's row factory, row events and XML schema hook, and fully defines a second table with two
' columns. Each table re-raises the base DataTable row events as typed events, always after the
' base handler has run. GetTypedTableSchema returns a schema type that refers to the whole dataset
' schema, and adds that schema to the caller's set unless a matching copy is already there. The
' second table builds its columns in InitClass when newly constructed. InitVars re-links the
' column fields by name after cloning or deserialization, so typed accessors depend on one of
' these having run.
Namespace RS_WelneRio
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionTrnFundBrokerExpDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTrnFundBrokerExpRow)
        
        ''' <summary>
        ''' The base DataTable calls this whenever it builds a row, for example in NewRow or while
        ''' loading, so rows in this table are the typed row class and the casts in the event
        ''' overrides below hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pLorvoVexPositionTrnFundBrokerExpRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class to expect, matching what NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pLorvoVexPositionTrnFundBrokerExpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so untyped RowChanged listeners run before the typed
            ' event fires.
            MyBase.OnRowChanged(e)
            RaiseEvent pLorvoVexPositionTrnFundBrokerExpRowChanged(Me, New pLorvoVexPositionTrnFundBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnFundBrokerExpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the change is committed, so an exception thrown by a typed handler
            ' propagates and stops the change.
            MyBase.OnRowChanging(e)
            RaiseEvent pLorvoVexPositionTrnFundBrokerExpRowChanging(Me, New pLorvoVexPositionTrnFundBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnFundBrokerExpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By this point the row is already marked deleted, so handlers reading its current
            ' values will fail and must read the original version instead.
            MyBase.OnRowDeleted(e)
            RaiseEvent pLorvoVexPositionTrnFundBrokerExpRowDeleted(Me, New pLorvoVexPositionTrnFundBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnFundBrokerExpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the delete takes effect, so handlers can still read the row's current
            ' values.
            MyBase.OnRowDeleting(e)
            RaiseEvent pLorvoVexPositionTrnFundBrokerExpRowDeleting(Me, New pLorvoVexPositionTrnFundBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnFundBrokerExpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexPositionTrnFundBrokerExpRow(ByVal row As pLorvoVexPositionTrnFundBrokerExpRow)
            ' Rows.Remove detaches the row outright, unlike row.Delete. A removed row leaves no
            ' deleted entry for a data adapter to send to the database.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named by the XmlSchemaProvider attribute, this is called when XML serialization needs
        ''' the table's schema. It returns a wrapper type that carries inline schema plus a
        ''' diffgram, and it registers the full dataset schema in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            ' Allows zero or more elements from the XML Schema namespace, with lax validation, so
            ' an inline schema may precede the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element
            ' holding the rows and their change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace and tableTypeName attributes let a consumer map the XML back to
            ' this dataset namespace and typed table class.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pLorvoVexPositionTrnFundBrokerExpDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Serializes the schema of a fresh, empty dataset instance, so the result depends only
            ' on the designed structure and never on data.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Schemas already registered under the same target namespace are compared byte for
            ' byte with this one to avoid adding a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Walks every schema registered for the namespace, stopping early at the first
                    ' one accepted as a match.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncates s2 so each candidate is written into an empty stream and its
                        ' length reflects that schema alone.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot match, so the byte loop runs only
                        ' when the lengths agree.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from both streams. The loop ends when s1 is
                            ' exhausted or a pair of bytes differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a match, so the existing schema
                            ' is kept and xs is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when nothing in the namespace was accepted as a match, or when the namespace
            ' held no schemas at all.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pLorvoVexPositionTrnComBrokerExpDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTrnComBrokerExpRow)
        
        ''' <summary>
        ''' Cached reference to the CummAmount column. It is set by InitClass for a new table and by
        ''' InitVars after cloning or deserialization.
        ''' </summary>
        Private columnCummAmount As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached reference to the qCPCode column, kept in step with the column collection in the
        ''' same way as columnCummAmount.
        ''' </summary>
        Private columnqCPCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass so the column constraints are applied as one
            ' initialization.
            MyBase.New
            Me.TableName = "pLorvoVexPositionTrnComBrokerExp"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Settings are copied only where the source table differs from its dataset. For
            ' example, a dataset with CaseSensitive False and a table set True gives this table
            ' True, while matching values stay inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so a table with "fr-FR" inside a
            ' dataset with "en-US" keeps "fr-FR".
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whether or not they differ
            ' from the dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data. InitVars then
            ' looks them up by name, because InitClass does not run on this path.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CummAmountColumn() As Global.System.Data.DataColumn
            Get
                ' Returns whatever the last InitClass or InitVars call stored, which can be
                ' Nothing if the column was not found by name.
                Return Me.columnCummAmount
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Browsable(false) hides this from designer property grids. The value is the
                ' number of rows in the collection, which still includes rows marked deleted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnComBrokerExpRow
            Get
                ' The cast relies on NewRowFromBuilder. An index outside 0 to Count - 1 throws
                ' from the Rows collection.
                Return CType(Me.Rows(index),pLorvoVexPositionTrnComBrokerExpRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRow overrides further down, each after its
        ''' base event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnComBrokerExpRowChanging As pLorvoVexPositionTrnComBrokerExpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnComBrokerExpRowChanged As pLorvoVexPositionTrnComBrokerExpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnComBrokerExpRowDeleting As pLorvoVexPositionTrnComBrokerExpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnComBrokerExpRowDeleted As pLorvoVexPositionTrnComBrokerExpRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexPositionTrnComBrokerExpRow(ByVal row As pLorvoVexPositionTrnComBrokerExpRow)
            ' The row should come from this table's NewRow and must not already belong to a table,
            ' otherwise Rows.Add throws.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexPositionTrnComBrokerExpRow(ByVal CummAmount As Decimal, ByVal qCPCode As String) As pLorvoVexPositionTrnComBrokerExpRow
            ' Creates the row through NewRow, so it has the typed class and starts with the column
            ' defaults.
            Dim rowpLorvoVexPositionTrnComBrokerExpRow As pLorvoVexPositionTrnComBrokerExpRow = CType(Me.NewRow,pLorvoVexPositionTrnComBrokerExpRow)
            ' Values are assigned by position, so the array order must match the column order set
            ' in InitClass: CummAmount first, then qCPCode.
            Dim columnValuesArray() As Object = New Object() {CummAmount, qCPCode}
            rowpLorvoVexPositionTrnComBrokerExpRow.ItemArray = columnValuesArray
            ' Column constraints are checked when values are set and the row is added. For
            ' example, a qCPCode of 21 characters breaks MaxLength 20 and is rejected.
            Me.Rows.Add(rowpLorvoVexPositionTrnComBrokerExpRow)
            Return rowpLorvoVexPositionTrnComBrokerExpRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the copy through CreateInstance and copies the schema without
            ' rows. InitVars then points the cached fields at the clone's own columns rather than
            ' this table's.
            Dim cln As pLorvoVexPositionTrnComBrokerExpDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnComBrokerExpDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base operations such as Clone and Copy produce this typed class instead of a
            ' plain DataTable.
            Return New pLorvoVexPositionTrnComBrokerExpDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' A lookup by name returns Nothing when the column is absent, so a schema without
            ' these names leaves the typed column properties empty.
            Me.columnCummAmount = MyBase.Columns("CummAmount")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added fixes their ItemArray positions, which the
            ' value-based Add overload relies on.
            Me.columnCummAmount = New Global.System.Data.DataColumn("CummAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCummAmount)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            ' A ReadOnly column cannot be changed through a row once that row is in the table.
            Me.columnCummAmount.ReadOnly = true
            ' qCPCode is required and limited to 20 characters. CummAmount has no such limits and
            ' may be null.
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexPositionTrnComBrokerExpRow() As pLorvoVexPositionTrnComBrokerExpRow
            ' The row is detached and holds only default values. It stays outside the table until
            ' passed to AddpLorvoVexPositionTrnComBrokerExpRow.
            Return CType(Me.NewRow,pLorvoVexPositionTrnComBrokerExpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Like the first table, every row built here is the typed row class, which keeps the
            ' Item indexer cast and the event casts valid.
            Return New pLorvoVexPositionTrnComBrokerExpRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pLorvoVexPositionTrnComBrokerExpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run first, then typed subscribers receive the row already cast.
            MyBase.OnRowChanged(e)
            RaiseEvent pLorvoVexPositionTrnComBrokerExpRowChanged(Me, New pLorvoVexPositionTrnComBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnComBrokerExpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' An exception from a typed RowChanging handler propagates up and cancels the pending
            ' change.
            MyBase.OnRowChanging(e)
            RaiseEvent pLorvoVexPositionTrnComBrokerExpRowChanging(Me, New pLorvoVexPositionTrnComBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnComBrokerExpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row is already in the deleted state here, so only its original version can be
            ' read.
            MyBase.OnRowDeleted(e)
            RaiseEvent pLorvoVexPositionTrnComBrokerExpRowDeleted(Me, New pLorvoVexPositionTrnComBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnComBrokerExpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row values are still readable while this runs, before the delete is applied.
            MyBase.OnRowDeleting(e)
            RaiseEvent pLorvoVexPositionTrnComBrokerExpRowDeleting(Me, New pLorvoVexPositionTrnComBrokerExpRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnComBrokerExpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexPositionTrnComBrokerExpRow(ByVal row As pLorvoVexPositionTrnComBrokerExpRow)
            ' Detaches the row entirely, leaving no deleted entry behind, unlike calling Delete on
            ' the row.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
