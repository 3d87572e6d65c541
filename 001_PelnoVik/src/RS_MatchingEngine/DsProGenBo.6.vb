' Defines the XML schema that describes a typed table when it is serialized. It also defines a
' typed table of six columns: a date, two short codes, a debit amount, a credit amount and a type
' code. GetTypedTableSchema wraps the owning data set's schema in a complex type, and it adds that
' schema to the caller's schema set only when no identical schema is already there. The six-column
' table keeps one field per column: InitClass creates the columns at construction, and InitVars
' finds them again by name after cloning or deserialization. The typed add, new-row, index and
' remove members cast between DataRow and the typed row, which works because NewRowFromBuilder
' makes the base table produce typed rows. The four row event overrides pass the base
' notifications on to typed events.
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionTrnLookUpDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexPositionTrnLookUpRow)
            
            ''' <summary>
            ''' Returns a complex type whose content is any number of XML Schema elements followed
            ''' by at least one diffgram element, both validated laxly. Its two fixed attributes
            ''' carry the data set namespace and the table type name. As a side effect it may add
            ''' the whole data set schema to xs, so xs must not be Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new data set is built here only to read its Namespace and its serializable
                ' schema; none of its data is used.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema block be absent or
                ' repeat without limit.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 makes the diffgram element required, so the row data must be present
                ' in the content.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attribute values let a reader check which data set namespace and which
                ' table type the XML belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionTrnLookUpDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema is taken from the data set, so this table's type description refers
                ' to the same schema as its owning data set.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas for this target namespace, each one is compared
                ' byte for byte with the data set schema to avoid adding a duplicate. When it
                ' holds none, the comparison is skipped and the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' s1 is written once and reused for every comparison. s2 is cleared with
                        ' SetLength(0) before each candidate is written, so leftover bytes from a
                        ' longer earlier schema cannot affect the length check.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are a cheap first filter: a 4,000-byte candidate
                            ' against a 4,012-byte data set schema is rejected without reading any
                            ' bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per step, and the loop stops at
                                ' the end of s1 or at the first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, so the existing
                                ' schema is kept and type is returned without changing xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed on every exit, including the early Return inside
                        ' the loop and any exception thrown by Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema for the namespace exists or no candidate matched; xs then
                ' receives the data set schema alongside any schemas that did not match.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
            
            ''' <summary>
            ''' One field per column, filled by InitClass in the public constructor and by InitVars
            ''' after deserialization or cloning. The column properties return these fields
            ''' directly, so they are Nothing until one of those has run.
            ''' </summary>
            Private columnTBDate As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnqCurrencyCode As System.Data.DataColumn
            
            Private columnDebitAmt As System.Data.DataColumn
            
            Private columnCreditAmt As System.Data.DataColumn
            
            Private columnTBType As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before InitClass. BeginInit and EndInit bracket the column
                ' setup, so the table finishes initializing only after all six columns and their
                ' constraints are in place.
                MyBase.New
                Me.TableName = "pLorvoVexDailyTrialBalanceMstGetRetainProfit"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                ' Copies settings from another table but creates no columns and does not call
                ' InitVars, so the column fields stay Nothing until columns exist and InitVars
                ' runs. table must belong to a DataSet, because its settings are compared with
                ' table.DataSet.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where table overrides its
                ' data set's value; otherwise they keep following the data set this table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two culture objects with the same
                ' name count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they differ from the data
                ' set.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from info. InitVars must follow
                ' so that the column fields point at those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns its field as it stands; after Clone it refers to the
            ''' copy's column because Clone runs InitVars again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTBDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitAmtColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDebitAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditAmtColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCreditAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TBTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTBType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked Deleted, because Rows
                    ' keeps those until changes are accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow
                Get
                    ' The cast succeeds for rows made through NewRow, because NewRowFromBuilder
                    ' builds the typed row. An index outside 0 to Count minus 1 fails inside Rows.
                    Return CType(Me.Rows(index),pLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised by the matching OnRow override below, after the base handlers have run, with
            ''' the row already cast to the typed row.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChanging As pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChanged As pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGetRetainProfitRowDeleting As pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexDailyTrialBalanceMstGetRetainProfitRowDeleted As pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexDailyTrialBalanceMstGetRetainProfitRow(ByVal row As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
                ' Rows.Add rejects a row that already belongs to a table, so the input should be a
                ' detached row such as one from
                ' NewpLorvoVexDailyTrialBalanceMstGetRetainProfitRow.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and appends a row in one call, then returns it so the caller can read
            ''' or change it further.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexDailyTrialBalanceMstGetRetainProfitRow(ByVal TBDate As Date, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal DebitAmt As Decimal, ByVal CreditAmt As Decimal, ByVal TBType As String) As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow
                Dim rowpLorvoVexDailyTrialBalanceMstGetRetainProfitRow As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow = CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
                ' The array order must match the column order set by InitClass: TBDate, qFundCode,
                ' qCurrencyCode, DebitAmt, CreditAmt, TBType. Reordering either list puts values
                ' in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {TBDate, qFundCode, qCurrencyCode, DebitAmt, CreditAmt, TBType}
                ' Setting ItemArray applies the column rules. A 4-character currency code exceeds
                ' MaxLength 3 and a 16-character fund code exceeds MaxLength 15, and either is
                ' rejected when the values are applied or the row is added.
                rowpLorvoVexDailyTrialBalanceMstGetRetainProfitRow.ItemArray = columnValuesArray
                ' Adding raises the base row changing and changed notifications, which the
                ' overrides below pass on to the typed events.
                Me.Rows.Add(rowpLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
                Return rowpLorvoVexDailyTrialBalanceMstGetRetainProfitRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base copy is created through CreateInstance, so the cast to this type holds.
                ' InitVars then rebinds the copy's column fields by name, so they refer to the
                ' copy's columns and not to this table's.
                Dim cln As pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable = CType(MyBase.Clone,pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Lets base operations such as Clone obtain a new instance of this typed table
                ' rather than a plain DataTable.
                Return New pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookup is by column name, so renaming a column in InitClass without changing the
                ' name here leaves its field Nothing.
                Me.columnTBDate = MyBase.Columns("TBDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnDebitAmt = MyBase.Columns("DebitAmt")
                Me.columnCreditAmt = MyBase.Columns("CreditAmt")
                Me.columnTBType = MyBase.Columns("TBType")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, which fixes ItemArray positions 0 to 5 as used
                ' by the add overload; every column maps to an XML element and has no expression.
                Me.columnTBDate = New System.Data.DataColumn("TBDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBDate)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnDebitAmt = New System.Data.DataColumn("DebitAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebitAmt)
                Me.columnCreditAmt = New System.Data.DataColumn("CreditAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditAmt)
                Me.columnTBType = New System.Data.DataColumn("TBType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBType)
                ' TBDate, qFundCode and qCurrencyCode require a value in every row; DebitAmt,
                ' CreditAmt and TBType accept DBNull.
                Me.columnTBDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                ' DebitAmt and CreditAmt are read-only, so once a row is in a table their values
                ' cannot be changed through that row.
                Me.columnDebitAmt.ReadOnly = true
                Me.columnCreditAmt.ReadOnly = true
                ' TBType is limited to 3 characters but, unlike the two code columns, may be left
                ' null.
                Me.columnTBType.MaxLength = 3
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexDailyTrialBalanceMstGetRetainProfitRow() As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow
                ' NewRow goes through NewRowFromBuilder, so the returned row is typed and stays
                ' detached until one of the add methods adds it.
                Return CType(Me.NewRow,pLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Base NewRow calls this, which makes each row created by this table a typed row
                ' and lets the casts elsewhere in the class succeed.
                Return New pLorvoVexDailyTrialBalanceMstGetRetainProfitRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base table so that its own row handling uses
                ' the same type as NewRowFromBuilder.
                Return GetType(pLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Base handling runs first; the typed event fires only when a handler is attached,
                ' which is checked through the event's backing field.
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChanged(Me, New pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetRetainProfitRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Changing fires before the change is committed to the row, so a handler that
                ' throws here stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChanging(Me, New pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetRetainProfitRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' After deletion a row marked Deleted has no current values, so handlers reading
                ' its fields must ask for the original version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGetRetainProfitRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGetRetainProfitRowDeleted(Me, New pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetRetainProfitRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Deleting fires before the row is marked deleted, so handlers can still read its
                ' current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexDailyTrialBalanceMstGetRetainProfitRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexDailyTrialBalanceMstGetRetainProfitRowDeleting(Me, New pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEvent(CType(e.Row,pLorvoVexDailyTrialBalanceMstGetRetainProfitRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexDailyTrialBalanceMstGetRetainProfitRow(ByVal row As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow)
                ' Rows.Remove takes the row out of the collection at once rather than marking it
                ' Deleted, so no pending deletion remains for a later update to act on.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
