' Defines strongly typed DataTable classes nested in the dsCALSAVOAccounting DataSet. One table
' holds a single read-only Decimal BankBalance column; the other exposes typed construction, row
' access and change events. Each public constructor sets a fixed table name and calls InitClass
' between BeginInit and EndInit. The deserialization path calls InitVars so the typed column field
' points at a column that really belongs to the table. NewRow goes through NewRowFromBuilder, so
' rows come back as the typed row class, and base row notifications are re-raised as typed events
' with that row cast back.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetFundBizDateBankBalanceDataTable
        Inherits Global.System.Data.TypedTableBase(Of GetFundBizDateBankBalanceRow)
        
        ''' <summary>
        ''' Builds a table whose schema exists right away: InitClass creates the BankBalance column
        ''' and stores it in columnBankBalance, so BankBalanceColumn is usable as soon as the
        ''' constructor returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetFundBizDateBankBalance"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing untyped table but no columns or rows, and
        ''' never calls InitClass, so columnBankBalance stays Nothing until InitVars runs.
        ''' table.DataSet must be non-null, because the comparisons below read its properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set only when the source table differs from
            ' its DataSet; otherwise the new table keeps inheriting them from whatever DataSet it
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by their string names, so two CultureInfo instances for the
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
        ''' The base constructor restores the columns from the serialized data; InitVars then binds
        ''' columnBankBalance to the restored column by name, without which BankBalanceColumn would
        ''' return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankBalance
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count and is hidden from property browsers by Browsable(false).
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
        ''' The cast cannot fail for rows made by this table, because NewRowFromBuilder always
        ''' creates GetFundBizDateBankBalanceRow instances; an out-of-range index throws from
        ''' Rows(index).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetFundBizDateBankBalanceRow
            Get
                Return CType(Me.Rows(index),GetFundBizDateBankBalanceRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging, after the base class has handled the notification, with the
        ''' row already cast to the typed class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event GetFundBizDateBankBalanceRowChanging As GetFundBizDateBankBalanceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event GetFundBizDateBankBalanceRowChanged As GetFundBizDateBankBalanceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event GetFundBizDateBankBalanceRowDeleting As GetFundBizDateBankBalanceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event GetFundBizDateBankBalanceRowDeleted As GetFundBizDateBankBalanceRowChangeEventHandler
        
        ''' <summary>
        ''' Adds an already created row; the row must not belong to another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddGetFundBizDateBankBalanceRow(ByVal row As GetFundBizDateBankBalanceRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values go into ItemArray by position, so the single element lands in BankBalance. For
        ''' example, passing 1250.75 appends a row whose BankBalance is 1250.75 and raises Count by
        ''' one. The values are assigned while the row is still detached, before Rows.Add, because
        ''' BankBalance is read-only once the row sits in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddGetFundBizDateBankBalanceRow(ByVal BankBalance As Decimal) As GetFundBizDateBankBalanceRow
            Dim rowGetFundBizDateBankBalanceRow As GetFundBizDateBankBalanceRow = CType(Me.NewRow,GetFundBizDateBankBalanceRow)
            Dim columnValuesArray() As Object = New Object() {BankBalance}
            rowGetFundBizDateBankBalanceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetFundBizDateBankBalanceRow)
            Return rowGetFundBizDateBankBalanceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy through CreateInstance and copies the schema.
            ' InitVars then looks the column up by name in the clone, so the clone's field refers
            ' to its own column rather than to one set during construction.
            Dim cln As GetFundBizDateBankBalanceDataTable = CType(MyBase.Clone,GetFundBizDateBankBalanceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by base-class copying so that clones come back as this typed class, which lets the
        ''' CType in Clone succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetFundBizDateBankBalanceDataTable()
        End Function
        
        ''' <summary>
        ''' Looks the column up by name; if the table has no "BankBalance" column, the lookup yields
        ''' Nothing and so does the field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBankBalance = MyBase.Columns("BankBalance")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' A Nothing expression makes this a stored column rather than a computed one, and
            ' MappingType.Element writes it as a child element in XML.
            Me.columnBankBalance = New Global.System.Data.DataColumn("BankBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankBalance)
            ' After this, BankBalance cannot be edited on rows that are in the table; values have
            ' to be supplied before the row is added, as the Decimal overload of
            ' AddGetFundBizDateBankBalanceRow does.
            Me.columnBankBalance.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewGetFundBizDateBankBalanceRow() As GetFundBizDateBankBalanceRow
            ' Returns a detached row with column defaults; it joins the table only when passed to
            ' AddGetFundBizDateBankBalanceRow.
            Return CType(Me.NewRow,GetFundBizDateBankBalanceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow calls this to build each row, which is what makes every row in this table the
            ' typed class.
            Return New GetFundBizDateBankBalanceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type this table produces.
            Return GetType(GetFundBizDateBankBalanceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers are notified before the
            ' typed event. The typed event is raised only when its compiler-provided backing field
            ' shows a subscriber.
            MyBase.OnRowChanged(e)
            If (Not (Me.GetFundBizDateBankBalanceRowChangedEvent) Is Nothing) Then
                RaiseEvent GetFundBizDateBankBalanceRowChanged(Me, New GetFundBizDateBankBalanceRowChangeEvent(CType(e.Row,GetFundBizDateBankBalanceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order as OnRowChanged: the base RowChanging notification first, then the typed
            ' event if anyone subscribed.
            MyBase.OnRowChanging(e)
            If (Not (Me.GetFundBizDateBankBalanceRowChangingEvent) Is Nothing) Then
                RaiseEvent GetFundBizDateBankBalanceRowChanging(Me, New GetFundBizDateBankBalanceRowChangeEvent(CType(e.Row,GetFundBizDateBankBalanceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs after deletion; e.Row is still the deleted typed row, so handlers should not
            ' read its current values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetFundBizDateBankBalanceRowDeletedEvent) Is Nothing) Then
                RaiseEvent GetFundBizDateBankBalanceRowDeleted(Me, New GetFundBizDateBankBalanceRowChangeEvent(CType(e.Row,GetFundBizDateBankBalanceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the delete takes effect, so handlers see the row's values as they
            ' still are.
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetFundBizDateBankBalanceRowDeletingEvent) Is Nothing) Then
                RaiseEvent GetFundBizDateBankBalanceRowDeleting(Me, New GetFundBizDateBankBalanceRowChangeEvent(CType(e.Row,GetFundBizDateBankBalanceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveGetFundBizDateBankBalanceRow(ByVal row As GetFundBizDateBankBalanceRow)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted, so no pending deletion is left for later change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds an XML schema type for this table: a sequence holding any content from the
            ' XML Schema namespace plus at least one element from the DataSet diffgram namespace,
            ' and fixed attributes naming the DataSet namespace and this table type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema-namespace content be
            ' absent or repeat without limit.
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
            attribute2.FixedValue = "GetFundBizDateBankBalanceDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole DataSet schema is added to the caller's schema set only if an identical
            ' copy is not already there, so repeated calls with one set do not register it twice.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A matching target namespace is not enough on its own. Each schema under that
            ' namespace is serialized to s2 and compared byte for byte with the DataSet schema in
            ' s1.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 lets one stream be reused for each candidate schema
                        ' without leftover bytes from the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only equal-length serializations can be identical, so the byte loop runs
                        ' only for those.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per step; the loop stops at the end of
                            ' s1 or at the first mismatch. For example, with three-byte streams
                            ' that differ in the second byte, s1.Position stops at 2, not 3, so no
                            ' match is reported.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already in the set, so the type is
                                ' returned without adding anything; the Finally block still closes
                                ' both streams.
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
            ' Reached when no schema shares the namespace, or none matched byte for byte; a
            ' differing schema under the same namespace ends up alongside the new one.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class spSELDALIXNonWrapNPRSCashTransferDataTable
        Inherits Global.System.Data.TypedTableBase(Of spSELDALIXNonWrapNPRSCashTransferRow)
        
        ''' <summary>
        ''' Same pattern as the other table: a fixed table name, and column setup in InitClass
        ''' bracketed by BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "spSELDALIXNonWrapNPRSCashTransfer"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies CaseSensitive, Locale and Namespace only where the source table differs from its
        ''' own DataSet, which must be non-null; columns and rows are not copied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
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
        
        ''' <summary>
        ''' After the base class restores the table from serialized data, InitVars rebinds the typed
        ''' column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Mirrors Rows.Count and is hidden from property browsers.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Every row is cast to spSELDALIXNonWrapNPRSCashTransferRow, so this table must create its
        ''' rows as that class for the cast to hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spSELDALIXNonWrapNPRSCashTransferRow
            Get
                Return CType(Me.Rows(index),spSELDALIXNonWrapNPRSCashTransferRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of RowChanging for this table, carrying the row already cast to
        ''' spSELDALIXNonWrapNPRSCashTransferRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spSELDALIXNonWrapNPRSCashTransferRowChanging As spSELDALIXNonWrapNPRSCashTransferRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of RowChanged, raised with the typed row and the DataRowAction taken
        ''' from the base notification.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spSELDALIXNonWrapNPRSCashTransferRowChanged As spSELDALIXNonWrapNPRSCashTransferRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
