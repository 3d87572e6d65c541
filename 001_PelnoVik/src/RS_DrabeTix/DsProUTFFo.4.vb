' Defines two typed tables inside the DsProUTFFo DataSet: one holding read-only TotalUnits
' (Decimal) and TotalValues (Double) columns, and pGetUTFSetDateDataTable holding a single
' read-only PayDate column. Both tables build their columns in InitClass and create rows of their
' own row type through NewRowFromBuilder. Both turn the base DataTable row events into typed
' events carrying the typed row. Each table has a shared GetTypedTableSchema that XML
' serialization calls to describe it, and it adds the owning DataSet's schema to the caller's
' schema set unless a matching copy is already there. In pGetUTFSetDateDataTable, new tables run
' InitClass between BeginInit and EndInit, while clones and deserialized copies rebind the column
' field through InitVars.
Option Strict Off
Option Explicit On

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_UTFGetCurrentUnitnValueForRedeemptionDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_UTFGetCurrentUnitnValueForRedeemptionRow)
        
        ''' <summary>
        ''' Both columns use MappingType.Element, so XML output writes each value as a child
        ''' element. Both are then marked ReadOnly, so a value cannot be changed once its row sits
        ''' in the table; values must be in place when the row is filled or added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' TotalUnits is stored as an exact Decimal and TotalValues as a binary Double, so code
            ' comparing or summing the two should expect Double rounding, e.g. 0.1 + 0.2 is not
            ' exactly 0.3 as a Double.
            Me.columnTotalUnits = New Global.System.Data.DataColumn("TotalUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalUnits)
            Me.columnTotalValues = New Global.System.Data.DataColumn("TotalValues", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalValues)
            Me.columnTotalUnits.ReadOnly = true
            Me.columnTotalValues.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_UTFGetCurrentUnitnValueForRedeemptionRow() As sp_UTFGetCurrentUnitnValueForRedeemptionRow
            ' The base NewRow builds the row through NewRowFromBuilder below, which is why this
            ' cast succeeds. The row comes back detached and is not counted until it is passed to
            ' Rows.Add.
            Return CType(Me.NewRow,sp_UTFGetCurrentUnitnValueForRedeemptionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base table calls this for every row it creates, so every row in the table is of
            ' the typed row class; the typed casts in the event overrides depend on this.
            Return New sp_UTFGetCurrentUnitnValueForRedeemptionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base table uses this type when it needs arrays of rows, so the arrays it builds
            ' hold the typed row class.
            Return GetType(sp_UTFGetCurrentUnitnValueForRedeemptionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged subscribers hear of the change
            ' before the typed event fires. The backing event field is tested so no event argument
            ' object is built when nothing is subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_UTFGetCurrentUnitnValueForRedeemptionRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_UTFGetCurrentUnitnValueForRedeemptionRowChanged(Me, New sp_UTFGetCurrentUnitnValueForRedeemptionRowChangeEvent(CType(e.Row,sp_UTFGetCurrentUnitnValueForRedeemptionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is committed; an exception thrown by a handler here
            ' propagates out of the base change, so the row is not updated.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_UTFGetCurrentUnitnValueForRedeemptionRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_UTFGetCurrentUnitnValueForRedeemptionRowChanging(Me, New sp_UTFGetCurrentUnitnValueForRedeemptionRowChangeEvent(CType(e.Row,sp_UTFGetCurrentUnitnValueForRedeemptionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this fires the row is already in the Deleted state, so handlers should
            ' not read its current values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_UTFGetCurrentUnitnValueForRedeemptionRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_UTFGetCurrentUnitnValueForRedeemptionRowDeleted(Me, New sp_UTFGetCurrentUnitnValueForRedeemptionRowChangeEvent(CType(e.Row,sp_UTFGetCurrentUnitnValueForRedeemptionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the deletion; same pattern as the other overrides: base event, then the
            ' typed event only if a handler exists.
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_UTFGetCurrentUnitnValueForRedeemptionRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_UTFGetCurrentUnitnValueForRedeemptionRowDeleting(Me, New sp_UTFGetCurrentUnitnValueForRedeemptionRowChangeEvent(CType(e.Row,sp_UTFGetCurrentUnitnValueForRedeemptionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_UTFGetCurrentUnitnValueForRedeemptionRow(ByVal row As sp_UTFGetCurrentUnitnValueForRedeemptionRow)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted. A later adapter update will therefore not see it as a deletion.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The returned complex type is a wrapper. Its content is an open sequence plus two
            ' fixed attributes that name the DataSet namespace and this table's type, so a reader
            ' can find the full typed schema.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DsProUTFFo instance is created only to read its Namespace and its
            ' serializable schema.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            ' The first wildcard accepts zero to unbounded elements from the XML Schema namespace;
            ' Decimal.MaxValue is how XmlSchemaAny expresses unbounded. Lax processing validates
            ' them only if a schema for them is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the DataSet diffgram
            ' namespace, which is where the row data travels.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The FixedValue attributes pin the namespace and table type name, so a document
            ' declaring different values does not match this type.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_UTFGetCurrentUnitnValueForRedeemptionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet's whole schema is needed because the table's columns are described
            ' there, not in the wrapper type above.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set has nothing under this target namespace, the comparison is skipped and
            ' the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1, and each candidate already in
                    ' the set is serialized into s2 for a byte comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 so one buffer can be reused for every candidate
                        ' without leftover bytes from a longer previous schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths rule a candidate out cheaply, e.g. 1200 bytes against
                        ' 1180 bytes moves straight to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both buffers are read in step from the start; the loop stops as soon
                            ' as a byte pair differs or s1 has been read to its end.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the schema is taken as
                            ' already present and the type is returned without adding a second
                            ' copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both buffers on every exit, including the early
                    ' return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched, so the DataSet schema
            ' joins the set here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pGetUTFSetDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of pGetUTFSetDateRow)
        
        ''' <summary>
        ''' Bound in InitClass for a new table and in InitVars for clones and deserialized tables;
        ''' PayDateColumn returns this field.
        ''' </summary>
        Private columnPayDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass, so the column set is built as one
        ''' initialization step before the table is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pGetUTFSetDate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Only the table name, prefix and capacity are always copied. Case sensitivity, locale and
        ''' namespace are copied only where the source differs from its DataSet, so values equal to
        ''' the DataSet's stay unset and keep following it. The source table must belong to a
        ''' DataSet, since table.DataSet is read without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two CultureInfo objects for the
            ' same culture count as equal.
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
        ''' The base constructor restores columns and rows from the serialized data; InitVars then
        ''' rebinds columnPayDate to the restored column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PayDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked Deleted but not yet
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pGetUTFSetDateRow
            Get
                ' The typed row cast always succeeds because NewRowFromBuilder creates every row;
                ' an index outside 0 to Count - 1 throws from the row collection.
                Return CType(Me.Rows(index),pGetUTFSetDateRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events mirror the base row events and are raised only from the OnRow
        ''' overrides below, each carrying the row as pGetUTFSetDateRow along with the action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetUTFSetDateRowChanging As pGetUTFSetDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetUTFSetDateRowChanged As pGetUTFSetDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetUTFSetDateRowDeleting As pGetUTFSetDateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pGetUTFSetDateRowDeleted As pGetUTFSetDateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpGetUTFSetDateRow(ByVal row As pGetUTFSetDateRow)
            ' The row must come from this table's NewpGetUTFSetDateRow and still be detached;
            ' adding a row that already belongs to a table throws.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpGetUTFSetDateRow(ByVal PayDate As Date) As pGetUTFSetDateRow
            ' The value is supplied through ItemArray in column order before the row joins the
            ' table. Calling this with one date adds exactly one row, raises Count by one and
            ' returns that row for further use.
            Dim rowpGetUTFSetDateRow As pGetUTFSetDateRow = CType(Me.NewRow,pGetUTFSetDateRow)
            Dim columnValuesArray() As Object = New Object() {PayDate}
            rowpGetUTFSetDateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpGetUTFSetDateRow)
            Return rowpGetUTFSetDateRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone copies the schema into a new instance from CreateInstance. InitVars
            ' then rebinds columnPayDate so PayDateColumn on the clone returns the clone's own
            ' column.
            Dim cln As pGetUTFSetDateDataTable = CType(MyBase.Clone,pGetUTFSetDateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed class keeps clones and copies made by the base table typed, so
            ' the cast in Clone succeeds.
            Return New pGetUTFSetDateDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The column is looked up by name. If no PayDate column exists, the field is left as
            ' Nothing, and later use of PayDateColumn would fail.
            Me.columnPayDate = MyBase.Columns("PayDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' PayDate is a Date column mapped as an element; like the other table's columns it is
            ' ReadOnly once its row is in the table.
            Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDate)
            Me.columnPayDate.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpGetUTFSetDateRow() As pGetUTFSetDateRow
            ' Returns a detached typed row built through NewRowFromBuilder; it joins the table
            ' only through AddpGetUTFSetDateRow or Rows.Add.
            Return CType(Me.NewRow,pGetUTFSetDateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row the base table creates passes through here, which keeps the typed casts in
            ' Item and the event overrides valid.
            Return New pGetUTFSetDateRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base table for its typed row arrays.
            Return GetType(pGetUTFSetDateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Base subscribers are notified first; the typed event is raised only when a handler
            ' is attached, to avoid building the argument object for nobody.
            If (Not (Me.pGetUTFSetDateRowChangedEvent) Is Nothing) Then
                RaiseEvent pGetUTFSetDateRowChanged(Me, New pGetUTFSetDateRowChangeEvent(CType(e.Row,pGetUTFSetDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Runs before the change is committed, so a handler that throws here stops the change.
            If (Not (Me.pGetUTFSetDateRowChangingEvent) Is Nothing) Then
                RaiseEvent pGetUTFSetDateRowChanging(Me, New pGetUTFSetDateRowChangeEvent(CType(e.Row,pGetUTFSetDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' The row is already in the Deleted state when this fires, so its current values are
            ' no longer readable.
            If (Not (Me.pGetUTFSetDateRowDeletedEvent) Is Nothing) Then
                RaiseEvent pGetUTFSetDateRowDeleted(Me, New pGetUTFSetDateRowChangeEvent(CType(e.Row,pGetUTFSetDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Fires before the deletion takes effect, after the base handlers.
            If (Not (Me.pGetUTFSetDateRowDeletingEvent) Is Nothing) Then
                RaiseEvent pGetUTFSetDateRowDeleting(Me, New pGetUTFSetDateRowChangeEvent(CType(e.Row,pGetUTFSetDateRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepGetUTFSetDateRow(ByVal row As pGetUTFSetDateRow)
            ' Removes the row outright instead of marking it Deleted, so it will not reach the
            ' database as a deletion through an adapter.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Same wrapper as the first table's schema method: an open sequence plus fixed
            ' namespace and table type name attributes, with the DataSet schema added to the set
            ' only if no byte-identical copy is there.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProUTFFo = New DsProUTFFo()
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
            ' Only this fixed table type name differs from the first table's method; it ties the
            ' wrapper type to this table class.
            attribute2.FixedValue = "pGetUTFSetDateDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Each call serializes a fresh DataSet schema, so repeated calls against the same set
            ' rely on the byte comparison below to avoid duplicates.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 before each write keeps bytes from an earlier, longer
                        ' candidate out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Walks both buffers in step and stops at the first differing byte
                            ' pair or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' An end-of-buffer stop counts as a match, so the existing schema is
                            ' reused and the set is left as it was.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closing happens in Finally, so the early return inside the loop also
                    ' releases both buffers.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No matching schema was found or the namespace was new, so the DataSet schema is
            ' added before the wrapper type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
