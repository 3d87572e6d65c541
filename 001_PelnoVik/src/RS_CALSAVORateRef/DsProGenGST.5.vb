' Defines part of a typed DataSet with two strongly typed tables. The first is keyed by Country
' and EffectiveDate and holds a GST number, a GST rate, a withholding tax figure, and who keyed
' the row in and when. The second exposes transaction columns such as tax code, currency, exchange
' rate, value of goods and GST value. Each table keeps private fields that point at its DataColumn
' objects: InitClass creates the columns and sets those fields, and InitVars rebinds them by name
' after cloning or deserialization, so every typed accessor depends on one of them having run. Row
' creation goes through NewRowFromBuilder so rows are the typed row class, and the DataTable
' change hooks are forwarded to typed events.
Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaAAAVATRateCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaAAAVATRateCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting before a row is deleted, while Deleted is raised from
            ''' OnRowDeleted afterwards; both carry the row cast to the typed row class and the
            ''' DataRowAction from the base event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaAAAVATRateCalsavoRowDeleting As aaAAAVATRateCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaAAAVATRateCalsavoRowDeleted As aaAAAVATRateCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaAAAVATRateCalsavoRow(ByVal row As aaAAAVATRateCalsavoRow)
                ' The row must come from this table's NewaaAAAVATRateCalsavoRow and must not be
                ' attached yet. Adding it checks nulls, lengths and the key constraint.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaAAAVATRateCalsavoRow(ByVal Country As String, ByVal EffectiveDate As Date, ByVal GSTNo As String, ByVal GSTRate As Double, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal WithholdingTax As Double) As aaAAAVATRateCalsavoRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row holds; the
                ' row stays detached until Rows.Add below.
                Dim rowaaAAAVATRateCalsavoRow As aaAAAVATRateCalsavoRow = CType(Me.NewRow,aaAAAVATRateCalsavoRow)
                ' The order must match the column order built in InitClass: Country at index 0,
                ' EffectiveDate 1, GSTNo 2, GSTRate 3, KeyInDate 4, KeyInBy 5, WithholdingTax 6.
                ' Swapping GSTRate and WithholdingTax here would still compile and store each
                ' figure in the other's column.
                Dim columnValuesArray() As Object = New Object() {Country, EffectiveDate, GSTNo, GSTRate, KeyInDate, KeyInBy, WithholdingTax}
                ' Assigning ItemArray converts and checks each value; a three-character Country
                ' such as "ABC" exceeds MaxLength 2 and throws here, before the row is added, so
                ' nothing reaches the table.
                rowaaAAAVATRateCalsavoRow.ItemArray = columnValuesArray
                ' Adding checks the Country plus EffectiveDate key; a second row with the same
                ' pair throws ConstraintException and the new row stays out of the table.
                Me.Rows.Add(rowaaAAAVATRateCalsavoRow)
                Return rowaaAAAVATRateCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByCountryEffectiveDate(ByVal Country As String, ByVal EffectiveDate As Date) As aaAAAVATRateCalsavoRow
                ' Rows.Find searches the primary key set by the unique constraint in InitClass, so
                ' the values must be passed in key order, Country then EffectiveDate. It returns
                ' Nothing when no row matches, and the cast of Nothing is also Nothing.
                ' EffectiveDate must match the stored Date exactly, including any time part.
                Return CType(Me.Rows.Find(New Object() {Country, EffectiveDate}),aaAAAVATRateCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the structure (columns and constraints, no rows) into an
                ' instance made by CreateInstance, which is why the cast to this type holds.
                Dim cln As aaAAAVATRateCalsavoDataTable = CType(MyBase.Clone,aaAAAVATRateCalsavoDataTable)
                ' Rebinds the clone's column fields to the clone's own columns by name; without
                ' this the typed column accessors on the clone would not refer to its columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs a fresh table of this kind, as in
                ' Clone, so the copy is this typed table and not a plain DataTable.
                Return New aaAAAVATRateCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by name in the existing collection instead of creating it;
                ' a name that is not present leaves its field Nothing, which shows up only when
                ' that accessor is used.
                Me.columnCountry = MyBase.Columns("Country")
                Me.columnEffectiveDate = MyBase.Columns("EffectiveDate")
                Me.columnGSTNo = MyBase.Columns("GSTNo")
                Me.columnGSTRate = MyBase.Columns("GSTRate")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnWithholdingTax = MyBase.Columns("WithholdingTax")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order that AddaaAAAVATRateCalsavoRow relies on for its
                ' ItemArray.
                Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCountry)
                Me.columnEffectiveDate = New Global.System.Data.DataColumn("EffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEffectiveDate)
                Me.columnGSTNo = New Global.System.Data.DataColumn("GSTNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTNo)
                Me.columnGSTRate = New Global.System.Data.DataColumn("GSTRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTRate)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnWithholdingTax = New Global.System.Data.DataColumn("WithholdingTax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWithholdingTax)
                ' The final True makes Country plus EffectiveDate the table's primary key, which
                ' FindByCountryEffectiveDate needs; a country may have many rows as long as each
                ' has a different EffectiveDate.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCountry, Me.columnEffectiveDate}, true))
                ' Every column refuses DBNull, so a row added with any of the seven values left
                ' unset fails on Rows.Add.
                Me.columnCountry.AllowDBNull = false
                ' MaxLength limits apply only to the string columns: Country 2, GSTNo 50 and
                ' KeyInBy 20 characters.
                Me.columnCountry.MaxLength = 2
                Me.columnEffectiveDate.AllowDBNull = false
                Me.columnGSTNo.AllowDBNull = false
                Me.columnGSTNo.MaxLength = 50
                Me.columnGSTRate.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                Me.columnWithholdingTax.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaAAAVATRateCalsavoRow() As aaAAAVATRateCalsavoRow
                ' Returns a detached typed row whose columns are still DBNull; set every field
                ' before passing it to AddaaAAAVATRateCalsavoRow, since every column refuses
                ' nulls.
                Return CType(Me.NewRow,aaAAAVATRateCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Rows the table creates through NewRow come through here, which is what lets the
                ' casts elsewhere in this class assume the typed row.
                Return New aaAAAVATRateCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type this table holds, for example when it builds
                ' arrays of rows.
                Return GetType(aaAAAVATRateCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so untyped RowChanged handlers see the change before
                ' the typed event is raised.
                MyBase.OnRowChanged(e)
                ' Checking the backing delegate skips building event arguments when nobody has
                ' subscribed.
                If (Not (Me.aaAAAVATRateCalsavoRowChangedEvent) Is Nothing) Then
                    ' The cast holds because NewRowFromBuilder makes every row of this table an
                    ' aaAAAVATRateCalsavoRow.
                    RaiseEvent aaAAAVATRateCalsavoRowChanged(Me, New aaAAAVATRateCalsavoRowChangeEvent(CType(e.Row,aaAAAVATRateCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed; an exception thrown by a handler
                ' propagates out of the call that changed the row.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaAAAVATRateCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaAAAVATRateCalsavoRowChanging(Me, New aaAAAVATRateCalsavoRowChangeEvent(CType(e.Row,aaAAAVATRateCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaAAAVATRateCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaAAAVATRateCalsavoRowDeleted(Me, New aaAAAVATRateCalsavoRowChangeEvent(CType(e.Row,aaAAAVATRateCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' During RowDeleting the row still holds its current values, so handlers can read
                ' them; after deletion the row's state is Deleted and reading its current values
                ' throws DeletedRowInaccessibleException.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaAAAVATRateCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaAAAVATRateCalsavoRowDeleting(Me, New aaAAAVATRateCalsavoRowChangeEvent(CType(e.Row,aaAAAVATRateCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaAAAVATRateCalsavoRow(ByVal row As aaAAAVATRateCalsavoRow)
                ' Rows.Remove takes the row out at once instead of marking it Deleted, so no
                ' pending deletion remains for a later database update; passing a row that is not
                ' in this table throws.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds a complex type for the table's XML: any number of elements from the XML
                ' Schema namespace, processed laxly, followed by at least one element from the
                ' diffgram namespace.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenGST = New DsProGenGST()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how System.Xml.Schema expresses an unbounded MaxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' The fixed namespace and tableTypeName attributes tie the XML to this dataset's
                ' namespace and to this table class.
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaAAAVATRateCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The dataset schema is added to xs only when no matching schema with the same
                ' target namespace is already there, so repeated calls do not add it again.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Both schemas are written to memory so they can be compared byte by byte;
                        ' s2 is cleared before each candidate is written.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first, so a candidate of a different length is
                            ' ruled out without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream, and the loop stops at
                                ' the end of s1 or after the first unequal pair; the body is empty
                                ' because the condition does all the reading.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A scan that reached the end of s1 counts as a match, and the
                                ' type is returned without changing xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs holds no schema for the namespace or when none of its schemas
                ' compared as a match.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoAAAGSTGAFTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAGSTGAFTrnRow)
            
            ''' <summary>
            ''' Sets the table name before building columns, then wraps InitClass in BeginInit and
            ''' EndInit so the column and constraint setup completes as one initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "BoAAAGSTGAFTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Only settings that differ from the owning dataset are copied, so matching ones
                ' stay unset and keep following whatever dataset this table joins. For example, a
                ' table Locale of fr-FR under a dataset in en-US is copied, while en-US under
                ' en-US is not.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they differ from the
                ' dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table and its columns from the serialized
                ' data; InitVars then binds the typed column fields to those restored columns by
                ' name, because InitClass does not run on this path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qGAFTrnIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Each column accessor returns the field set by InitClass or InitVars; on a
                    ' table made with the Friend constructor it stays Nothing until one of those
                    ' has run.
                    Return Me.columnqGAFTrnID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qScrTrnIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqScrTrnID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qScrPolicyNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqScrPolicyNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ScrUnderlyingValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnScrUnderlyingValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxInvoiceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxInvoice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRecTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRecType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qClientCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqClientCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ItemTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnItemType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTaxCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTaxCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrnDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrnDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchangeRateSFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchangeRateSF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueOfGoodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueOfGood
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubmitPeriodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubmitPeriod
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Same as Rows.Count and hidden from designer property grids by
                    ' Browsable(false). Rows taken out with Remove are not counted, but rows only
                    ' marked Deleted still are until changes are accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAGSTGAFTrnRow
                Get
                    ' Indexes Rows directly, so valid indexes run from 0 to Count - 1 and include
                    ' rows marked Deleted; an index outside that range throws
                    ' IndexOutOfRangeException.
                    Return CType(Me.Rows(index),BoAAAGSTGAFTrnRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGSTGAFTrnRowChanging As BoAAAGSTGAFTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGSTGAFTrnRowChanged As BoAAAGSTGAFTrnRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
