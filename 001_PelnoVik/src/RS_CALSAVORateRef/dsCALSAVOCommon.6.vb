' Defines two typed in-memory tables nested in the dsCALSAVOCommon DataSet. The first has eight
' required columns and uses qCurrencyCode as its primary key; the second is a two-column list
' whose values become read-only once a row is in the table. NewRow is routed by the base DataTable
' to NewRowFromBuilder, so every row is the typed row class, and the typed Add methods fill
' ItemArray in column order before adding the row. InitClass builds the columns and their rules,
' and InitVars rebinds the column fields by name after cloning or deserialization. Base row
' notifications are re-raised as typed events, and GetTypedTableSchema registers the DataSet
' schema for XML serialization.
Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOCommon
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOCurrencyCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOCurrencyCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base handling has run. Once a row has been
            ''' deleted with Delete, reading its current values throws
            ''' DeletedRowInaccessibleException, so handlers must read its Original version.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOCurrencyCalsavoRowDeleted As aaDORDAVIOCurrencyCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOCurrencyCalsavoRow(ByVal row As aaDORDAVIOCurrencyCalsavoRow)
                ' Rows.Add checks every column rule and the primary key at this point. A duplicate
                ' qCurrencyCode throws ConstraintException, a missing required value throws
                ' NoNullAllowedException, and a row that already belongs to a table throws
                ' ArgumentException.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOCurrencyCalsavoRow(ByVal qCurrencyCode As String, ByVal CurrencyName As String, ByVal qCountryID As String, ByVal RoundOption As Integer, ByVal RoundDecPoint As Integer, ByVal SettTolerance As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOCurrencyCalsavoRow
                ' NewRow goes through NewRowFromBuilder, so the CType cast to the typed row cannot
                ' fail.
                Dim rowaaDORDAVIOCurrencyCalsavoRow As aaDORDAVIOCurrencyCalsavoRow = CType(Me.NewRow,aaDORDAVIOCurrencyCalsavoRow)
                ' The argument order must match the column order set in InitClass, because
                ' ItemArray assigns values by position, not by name.
                Dim columnValuesArray() As Object = New Object() {qCurrencyCode, CurrencyName, qCountryID, RoundOption, RoundDecPoint, SettTolerance, KeyInDate, KeyInBy}
                ' The values are converted and checked here while the row is still detached. For
                ' example, a four-character qCurrencyCode exceeds MaxLength 3 and throws
                ' ArgumentException, and the table is left unchanged.
                rowaaDORDAVIOCurrencyCalsavoRow.ItemArray = columnValuesArray
                ' The row is added only after all eight values are set, so the non-null and unique
                ' rules are checked against a complete row.
                Me.Rows.Add(rowaaDORDAVIOCurrencyCalsavoRow)
                Return rowaaDORDAVIOCurrencyCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqCurrencyCode(ByVal qCurrencyCode As String) As aaDORDAVIOCurrencyCalsavoRow
                ' Rows.Find searches on the primary key that Constraint1 sets in InitClass, and
                ' returns Nothing when no row has this code. String matching follows the table's
                ' CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qCurrencyCode}),aaDORDAVIOCurrencyCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a new table of this type, obtained through
                ' CreateInstance. The column fields of that new instance do not yet point at the
                ' copied columns.
                Dim cln As aaDORDAVIOCurrencyCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOCurrencyCalsavoDataTable)
                ' Without this rebinding, the typed column properties and row accessors of the
                ' clone would refer to columns it does not hold.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone and Copy call this so that the new table is this typed class
                ' rather than a plain DataTable.
                Return New aaDORDAVIOCurrencyCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each field is looked up by column name, so renaming a column in InitClass
                ' without updating it here leaves the field Nothing after a clone or
                ' deserialization.
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnCurrencyName = MyBase.Columns("CurrencyName")
                Me.columnqCountryID = MyBase.Columns("qCountryID")
                Me.columnRoundOption = MyBase.Columns("RoundOption")
                Me.columnRoundDecPoint = MyBase.Columns("RoundDecPoint")
                Me.columnSettTolerance = MyBase.Columns("SettTolerance")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added fixes their ItemArray positions, which
                ' AddaaDORDAVIOCurrencyCalsavoRow relies on.
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' Each column is added to the collection straight after it is created, so its
                ' position matches the order of the ItemArray values.
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnCurrencyName = New Global.System.Data.DataColumn("CurrencyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrencyName)
                Me.columnqCountryID = New Global.System.Data.DataColumn("qCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountryID)
                Me.columnRoundOption = New Global.System.Data.DataColumn("RoundOption", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRoundOption)
                Me.columnRoundDecPoint = New Global.System.Data.DataColumn("RoundDecPoint", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRoundDecPoint)
                Me.columnSettTolerance = New Global.System.Data.DataColumn("SettTolerance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettTolerance)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final argument makes qCurrencyCode the primary key, which is what Rows.Find
                ' in FindByqCurrencyCode needs.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqCurrencyCode}, true))
                ' Every currency column rejects DBNull, so a row from NewaaDORDAVIOCurrencyCalsavoRow must
                ' have all eight values set before it is added, or adding it throws
                ' NoNullAllowedException.
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.Unique = true
                ' MaxLength limits the stored string to 3 characters. A longer value is rejected
                ' when it is assigned, not when the row is added.
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnCurrencyName.AllowDBNull = false
                Me.columnCurrencyName.MaxLength = 50
                Me.columnqCountryID.AllowDBNull = false
                ' qCountryID is limited to 2 characters, and CurrencyName to 50.
                Me.columnqCountryID.MaxLength = 2
                Me.columnRoundOption.AllowDBNull = false
                Me.columnRoundDecPoint.AllowDBNull = false
                Me.columnSettTolerance.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy holds at most 20 characters.
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOCurrencyCalsavoRow() As aaDORDAVIOCurrencyCalsavoRow
                ' The row is created detached. It joins the table only through
                ' AddaaDORDAVIOCurrencyCalsavoRow or Rows.Add.
                Return CType(Me.NewRow,aaDORDAVIOCurrencyCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow, and the base table's own row creation during loads and merges, build
                ' rows here, so every row in this table is the typed row class.
                Return New aaDORDAVIOCurrencyCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class this table holds.
                Return GetType(aaDORDAVIOCurrencyCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The cast always succeeds because NewRowFromBuilder creates every row of this
                ' table as aaDORDAVIOCurrencyCalsavoRow.
                RaiseEvent aaDORDAVIOCurrencyCalsavoRowChanged(Me, New aaDORDAVIOCurrencyCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCurrencyCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Raised before the change is committed. An exception thrown by a handler
                ' propagates out of the operation that caused the change.
                RaiseEvent aaDORDAVIOCurrencyCalsavoRowChanging(Me, New aaDORDAVIOCurrencyCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCurrencyCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' Casts the same way as the other handlers, then re-raises as the typed Deleted
                ' event.
                RaiseEvent aaDORDAVIOCurrencyCalsavoRowDeleted(Me, New aaDORDAVIOCurrencyCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCurrencyCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Raised before the deletion takes effect, while the row's current values can
                ' still be read.
                RaiseEvent aaDORDAVIOCurrencyCalsavoRowDeleting(Me, New aaDORDAVIOCurrencyCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOCurrencyCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOCurrencyCalsavoRow(ByVal row As aaDORDAVIOCurrencyCalsavoRow)
                ' Rows.Remove detaches the row straight away instead of marking it Deleted, so an
                ' adapter update will not see a deletion for it. The row must belong to this
                ' table.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the schema type for this table, and makes sure the DataSet's own schema
                ' is in xs.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' A lax wildcard for any number of XML Schema elements, so an inline schema can
                ' come before the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 and MaxOccurs Decimal.MaxValue allow zero or more elements, with no
                ' upper limit.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one diffgram element is required, and it holds the row data.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attribute values record the DataSet namespace and the table class
                ' name, so the type can be matched back to this table.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOCurrencyCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is added to xs only when no equal schema with the same target
                ' namespace is already there. This avoids registering it twice when several tables
                ' share one set.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once, and each candidate already in xs
                        ' is serialized into s2 for a byte comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate, so leftover bytes from the
                            ' previous schema don't affect the length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates of a different length are skipped without comparing their
                            ' bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the first
                                ' unequal pair or when s1 reaches its end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, and the method returns
                                ' without adding the schema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed on every path, including the early return inside
                        ' the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the target namespace is absent or no candidate matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class StockViewDropListDataTable
            Inherits Global.System.Data.TypedTableBase(Of StockViewDropListRow)
            
            ''' <summary>
            ''' Bound to the qStockCode column by InitClass, and rebound by InitVars.
            ''' </summary>
            Private columnqStockCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Bound to the StockName column in the same way as columnqStockCode.
            ''' </summary>
            Private columnStockName As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name must be set before the columns are built, and it names the table
                ' inside the DataSet.
                Me.TableName = "StockViewDropList"
                ' BeginInit and EndInit group the column and rule setup from InitClass into one
                ' initialisation.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' DataSet's. Otherwise the new table keeps following the DataSet's values.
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
                ' The base constructor restores the columns from the serialized data, so InitVars
                ' must rebind the fields before any typed accessor is used.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in Rows, including rows marked Deleted but not yet
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As StockViewDropListRow
                Get
                    ' An index outside 0 to Count minus 1 throws IndexOutOfRangeException.
                    Return CType(Me.Rows(index),StockViewDropListRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event StockViewDropListRowChanging As StockViewDropListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event StockViewDropListRowChanged As StockViewDropListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event StockViewDropListRowDeleting As StockViewDropListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event StockViewDropListRowDeleted As StockViewDropListRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddStockViewDropListRow(ByVal row As StockViewDropListRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddStockViewDropListRow(ByVal qStockCode As String, ByVal StockName As String) As StockViewDropListRow
                ' Neither column has a uniqueness rule or a non-null rule, so duplicate codes and
                ' Nothing values are accepted.
                Dim rowStockViewDropListRow As StockViewDropListRow = CType(Me.NewRow,StockViewDropListRow)
                Dim columnValuesArray() As Object = New Object() {qStockCode, StockName}
                ' Values go in while the row is still detached. Once it is in the table, both
                ' columns are ReadOnly, and editing them throws ReadOnlyException.
                rowStockViewDropListRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowStockViewDropListRow)
                Return rowStockViewDropListRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As StockViewDropListDataTable = CType(MyBase.Clone,StockViewDropListDataTable)
                ' Rebinds the two column fields to the clone's own columns, as in the other
                ' table's Clone.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Used by the base Clone and Copy to create a table of this typed class.
                Return New StockViewDropListDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The lookup by name must use the same names InitClass gives the columns.
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnStockName = MyBase.Columns("StockName")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                ' ReadOnly stops edits to rows already in the table, but it does not stop rows
                ' from being added or removed.
                Me.columnqStockCode.ReadOnly = true
                ' qStockCode holds at most 50 characters, and StockName at most 200. Longer values
                ' are rejected when assigned.
                Me.columnqStockCode.MaxLength = 50
                Me.columnStockName.ReadOnly = true
                Me.columnStockName.MaxLength = 200
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewStockViewDropListRow() As StockViewDropListRow
                Return CType(Me.NewRow,StockViewDropListRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row created by this table is a StockViewDropListRow, which makes the casts
                ' in the event handlers and Item valid.
                Return New StockViewDropListRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class this table holds.
                Return GetType(StockViewDropListRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Re-raises the base notification after the change, wrapping the typed row and its
                ' action.
                RaiseEvent StockViewDropListRowChanged(Me, New StockViewDropListRowChangeEvent(CType(e.Row,StockViewDropListRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Raised before the change is committed. A handler that throws stops the
                ' triggering operation.
                RaiseEvent StockViewDropListRowChanging(Me, New StockViewDropListRowChangeEvent(CType(e.Row,StockViewDropListRow), e.Action))
            End Sub
            
        End Class
        
    End Class
End Namespace
