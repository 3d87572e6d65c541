' Defines a typed DataTable for daily trial balance rows with GST: a date, GL, fund, currency and
' short-GL codes, debit and credit amounts, and service and GST amounts. InitClass builds the
' columns, the (TBDate, GLCode) primary key and the per-column limits. InitVars rebinds the column
' fields to the columns an existing table already holds, which Clone relies on. The typed add,
' find and remove members wrap the base Rows collection. The OnRow overrides re-raise each row
' event in typed form, and GetTypedTableSchema describes the table for XML schema consumers and
' registers the dataset schema in a schema set.
Option Strict Off
Option Explicit On

Namespace RS_CashService
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pvLorvoVexDailyTrialBalanceMstGetGSTDataTable
            Inherits System.Data.TypedTableBase(Of pvLorvoVexDailyTrialBalanceMstGetGSTRow)
            
            ''' <summary>
            ''' Returns the column object held in the field, so callers can sort, filter or read
            ''' rows by column without repeating the string name "TBDate".
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TBDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTBDate
                End Get
            End Property
            
            ''' <summary>
            ''' GLCode is the second half of the primary key together with TBDate, and InitClass
            ''' limits it to 30 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property GLCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnGLCode
                End Get
            End Property
            
            ''' <summary>
            ''' Fund code column; it must not be null and is limited to 15 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' Currency code column; it must not be null and is limited to 3 characters, so a
            ''' longer value is refused when it is assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            ''' <summary>
            ''' Short GL column; it must not be null and is capped at 6 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ShortGLColumn() As System.Data.DataColumn
                Get
                    Return Me.columnShortGL
                End Get
            End Property
            
            ''' <summary>
            ''' Debit and credit are both Decimal columns that refuse DBNull, so a row cannot be
            ''' added until each holds a value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property DebitAmtColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDebitAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CreditAmtColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCreditAmt
                End Get
            End Property
            
            ''' <summary>
            ''' ServAmt is read-only and, unlike the debit and credit columns, may hold DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ServAmtColumn() As System.Data.DataColumn
                Get
                    Return Me.columnServAmt
                End Get
            End Property
            
            ''' <summary>
            ''' GSTAmt has the same rules as ServAmt: read-only and nullable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property GSTAmtColumn() As System.Data.DataColumn
                Get
                    Return Me.columnGSTAmt
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, which includes rows marked Deleted until changes are
            ''' accepted. Browsable(false) hides the property from designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The index is zero-based and goes straight to Rows, so an index outside 0 to Count-1
            ''' throws. The cast holds because NewRowFromBuilder makes every row of this table the
            ''' typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexDailyTrialBalanceMstGetGSTRow
                Get
                    Return CType(Me.Rows(index),pvLorvoVexDailyTrialBalanceMstGetGSTRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events fire from the OnRow overrides below, each after the matching
            ''' base event, and carry the row already cast to the typed class.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexDailyTrialBalanceMstGetGSTRowChanging As pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexDailyTrialBalanceMstGetGSTRowChanged As pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexDailyTrialBalanceMstGetGSTRowDeleting As pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexDailyTrialBalanceMstGetGSTRowDeleted As pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexDailyTrialBalanceMstGetGSTRow(ByVal row As pvLorvoVexDailyTrialBalanceMstGetGSTRow)
                ' Adds a row built with NewpvLorvoVexDailyTrialBalanceMstGetGSTRow. The key and null
                ' rules apply here.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a detached row, fills every column in one step and adds it. Rows.Add enforces
            ''' the primary key, so a second call with the same TBDate and a GLCode of "4000" throws
            ''' while a GLCode of "4001" is accepted. Over-long strings are refused when the values
            ''' are assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexDailyTrialBalanceMstGetGSTRow(ByVal TBDate As Date, ByVal GLCode As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal ShortGL As String, ByVal DebitAmt As Decimal, ByVal CreditAmt As Decimal, ByVal ServAmt As Decimal, ByVal GSTAmt As Decimal) As pvLorvoVexDailyTrialBalanceMstGetGSTRow
                Dim rowpvLorvoVexDailyTrialBalanceMstGetGSTRow As pvLorvoVexDailyTrialBalanceMstGetGSTRow = CType(Me.NewRow,pvLorvoVexDailyTrialBalanceMstGetGSTRow)
                ' The array order must match the column order set up in InitClass (TBDate first,
                ' GSTAmt last), because ItemArray assigns by position. Swapping two arguments of
                ' the same type would put each value in the wrong column without an error.
                Dim columnValuesArray() As Object = New Object() {TBDate, GLCode, qFundCode, qCurrencyCode, ShortGL, DebitAmt, CreditAmt, ServAmt, GSTAmt}
                ' ServAmt and GSTAmt are read-only columns, so this is where their values go in:
                ' the row is still detached here, and edits to those two columns are refused once
                ' it is in the table.
                rowpvLorvoVexDailyTrialBalanceMstGetGSTRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpvLorvoVexDailyTrialBalanceMstGetGSTRow)
                Return rowpvLorvoVexDailyTrialBalanceMstGetGSTRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByTBDateGLCode(ByVal TBDate As Date, ByVal GLCode As String) As pvLorvoVexDailyTrialBalanceMstGetGSTRow
                ' Looks the row up through the primary key made in InitClass. The key values must
                ' be given in key order (date, then GL code), and Nothing comes back when no row
                ' matches.
                Return CType(Me.Rows.Find(New Object() {TBDate, GLCode}),pvLorvoVexDailyTrialBalanceMstGetGSTRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone makes a new table through CreateInstance and copies its columns
                ' and constraints but no rows, so the cast to the typed table succeeds.
                Dim cln As pvLorvoVexDailyTrialBalanceMstGetGSTDataTable = CType(MyBase.Clone,pvLorvoVexDailyTrialBalanceMstGetGSTDataTable)
                ' The clone's column fields must be pointed at its own columns; without this the
                ' typed column properties of the copy would not return its columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base Clone and Copy call this to make the empty table, which keeps copies of
                ' this table typed.
                Return New pvLorvoVexDailyTrialBalanceMstGetGSTDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name in a table that already has its columns. A name missing
            ''' from Columns yields Nothing for that field, so these names must stay in step with
            ''' InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTBDate = MyBase.Columns("TBDate")
                Me.columnGLCode = MyBase.Columns("GLCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnShortGL = MyBase.Columns("ShortGL")
                Me.columnDebitAmt = MyBase.Columns("DebitAmt")
                Me.columnCreditAmt = MyBase.Columns("CreditAmt")
                Me.columnServAmt = MyBase.Columns("ServAmt")
                Me.columnGSTAmt = MyBase.Columns("GSTAmt")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order ItemArray uses, so inserting or moving one here
                ' changes which position each value in the typed Add function lands in.
                Me.columnTBDate = New System.Data.DataColumn("TBDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBDate)
                Me.columnGLCode = New System.Data.DataColumn("GLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnShortGL = New System.Data.DataColumn("ShortGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShortGL)
                Me.columnDebitAmt = New System.Data.DataColumn("DebitAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAmt)
                Me.columnCreditAmt = New System.Data.DataColumn("CreditAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAmt)
                Me.columnServAmt = New System.Data.DataColumn("ServAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnServAmt)
                Me.columnGSTAmt = New System.Data.DataColumn("GSTAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTAmt)
                ' The final True makes this unique constraint the table's primary key.
                ' FindByTBDateGLCode depends on that, and Rows.Add uses it to refuse a duplicate
                ' date and GL code pair.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnTBDate, Me.columnGLCode}, true))
                Me.columnTBDate.AllowDBNull = false
                Me.columnGLCode.AllowDBNull = false
                ' MaxLength applies to string columns only; a longer value is refused when it is
                ' set rather than cut short.
                Me.columnGLCode.MaxLength = 30
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnShortGL.AllowDBNull = false
                Me.columnShortGL.MaxLength = 6
                Me.columnDebitAmt.AllowDBNull = false
                Me.columnCreditAmt.AllowDBNull = false
                ' No AllowDBNull rule is set on these two read-only columns, so rows may leave
                ' ServAmt and GSTAmt empty.
                Me.columnServAmt.ReadOnly = true
                Me.columnGSTAmt.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' The row comes back detached, so it is not in Rows, not counted and not found by key
            ''' until AddpvLorvoVexDailyTrialBalanceMstGetGSTRow is called. Every column that
            ''' refuses DBNull must be filled first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewpvLorvoVexDailyTrialBalanceMstGetGSTRow() As pvLorvoVexDailyTrialBalanceMstGetGSTRow
                Return CType(Me.NewRow,pvLorvoVexDailyTrialBalanceMstGetGSTRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this override, so every row this table creates, whether through the
            ''' typed Add function or through NewRow, is the typed row class the casts elsewhere
            ''' expect.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New pvLorvoVexDailyTrialBalanceMstGetGSTRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pvLorvoVexDailyTrialBalanceMstGetGSTRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first, so handlers of the untyped RowChanged event see the change
            ''' before handlers of the typed event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent pvLorvoVexDailyTrialBalanceMstGetGSTRowChanged(Me, New pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent(CType(e.Row,pvLorvoVexDailyTrialBalanceMstGetGSTRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before a change is applied, with the row cast to the typed class. An
            ''' exception from a handler propagates out of whatever call started the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pvLorvoVexDailyTrialBalanceMstGetGSTRowChanging(Me, New pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent(CType(e.Row,pvLorvoVexDailyTrialBalanceMstGetGSTRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' By the time this fires the row is in the Deleted state, so handlers can read its
            ''' original values but not its current ones.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pvLorvoVexDailyTrialBalanceMstGetGSTRowDeleted(Me, New pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent(CType(e.Row,pvLorvoVexDailyTrialBalanceMstGetGSTRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires while the row still holds its current values, so handlers can read it here
            ''' before the delete goes through.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pvLorvoVexDailyTrialBalanceMstGetGSTRowDeleting(Me, New pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent(CType(e.Row,pvLorvoVexDailyTrialBalanceMstGetGSTRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemovepvLorvoVexDailyTrialBalanceMstGetGSTRow(ByVal row As pvLorvoVexDailyTrialBalanceMstGetGSTRow)
                ' Rows.Remove takes the row out of the table at once instead of marking it
                ' Deleted, so no pending delete stays behind for a later save to act on.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type that describes this table in XML schema form and makes sure
            ''' the dataset's schema is in the given set. A schema already present under the same
            ''' target namespace is reused when its written bytes compare equal; otherwise the
            ''' dataset schema is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' The dataset is created only to read its namespace and serializable schema; no
                ' rows are loaded into it.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard allows zero to unbounded elements in the XML Schema
                ' namespace, which is room for an inline schema ahead of the data.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element in the diffgram namespace, the
                ' form a DataSet uses to write rows along with their change state.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' These two fixed attributes carry the dataset namespace and the typed table name.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pvLorvoVexDailyTrialBalanceMstGetGSTDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison below runs only when the set already holds schemas for this
                ' target namespace; otherwise the schema is added at once.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1; each candidate schema is
                        ' then written into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 so the same stream can be reused for each
                            ' candidate schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose written lengths differ are skipped without reading any
                            ' bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both ReadByte calls advance their streams in step, and the loop
                                ' ends at the end of s1 or at the first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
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
                ' Reached when no schema in the set passed the comparison above, or when the set
                ' had none under this namespace; the dataset schema is then added before the type
                ' is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
