' Defines strongly typed DataTable classes nested in the DsProCshFo DataSet, one per result shape:
' a two-column table holding a fund code and a cash amount, and a nine-column table with fund,
' currency, credit, balance and flow fields. Each table caches its DataColumn objects in private
' fields. The constructor fills these fields by building the columns, while deserialization and
' Clone fill them by looking the columns up by name through InitVars. Row change and delete
' notifications from the base DataTable are re-raised as typed events. A shared schema method
' gives XML serialization a complex type and adds the DataSet schema to the caller's schema set
' unless an equal copy is already there.
Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
    
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class sp_GenRCSODCashAvailableDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GenRCSODCashAvailableRow)
            
            ''' <summary>
            ''' Cached reference to the qFundCode column; InitClass sets it when the table is built,
            ''' and InitVars sets it again after Clone or deserialization so the typed accessors
            ''' never point at another table's column.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Cached reference to the CashAvailable column, kept in step with the table's Columns
            ''' collection in the same way as columnqFundCode.
            ''' </summary>
            Private columnCashAvailable As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket column creation, so the table finishes
                ' initializing only after InitClass has added both columns.
                MyBase.New
                Me.TableName = "sp_GenRCSODCashAvailable"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value, so a table that merely inherited them keeps
                ' inheriting from whatever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so two distinct CultureInfo objects
                ' for the same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no DataSet-level default to inherit, so they are
                ' copied unconditionally.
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
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached column, which is Nothing only if InitVars ran on a table
                    ' that has no column by this name.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashAvailableColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCashAvailable
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Mirrors Rows.Count, which still includes rows marked Deleted until
                    ' AcceptChanges removes them.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenRCSODCashAvailableRow
                Get
                    ' Zero-based index into Rows, so an index outside 0 to Count-1 throws; the
                    ' cast holds because NewRowFromBuilder makes every row in this table a
                    ' sp_GenRCSODCashAvailableRow.
                    Return CType(Me.Rows(index),sp_GenRCSODCashAvailableRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the OnRow overrides below, after the base
            ''' DataTable has raised its own untyped event for the same change.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenRCSODCashAvailableRowChanging As sp_GenRCSODCashAvailableRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenRCSODCashAvailableRowChanged As sp_GenRCSODCashAvailableRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenRCSODCashAvailableRowDeleting As sp_GenRCSODCashAvailableRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenRCSODCashAvailableRowDeleted As sp_GenRCSODCashAvailableRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GenRCSODCashAvailableRow(ByVal row As sp_GenRCSODCashAvailableRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GenRCSODCashAvailableRow(ByVal qFundCode As String, ByVal CashAvailable As Decimal) As sp_GenRCSODCashAvailableRow
                Dim rowsp_GenRCSODCashAvailableRow As sp_GenRCSODCashAvailableRow = CType(Me.NewRow,sp_GenRCSODCashAvailableRow)
                ' Values are matched to columns by position, so this array order must follow the
                ' order in which InitClass adds the columns: index 0 is qFundCode and index 1 is
                ' CashAvailable.
                Dim columnValuesArray() As Object = New Object() {qFundCode, CashAvailable}
                ' The values are set while the row is still detached, and the following Rows.Add
                ' then attaches the row already filled.
                rowsp_GenRCSODCashAvailableRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GenRCSODCashAvailableRow)
                Return rowsp_GenRCSODCashAvailableRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema;
                ' InitVars then points the copy's column fields at the copy's own columns instead
                ' of leaving them unset.
                Dim cln As sp_GenRCSODCashAvailableDataTable = CType(MyBase.Clone,sp_GenRCSODCashAvailableDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning the typed class keeps clones and copies made by the base DataTable as
                ' sp_GenRCSODCashAvailableDataTable rather than plain DataTable.
                Return New sp_GenRCSODCashAvailableDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnCashAvailable = MyBase.Columns("CashAvailable")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnCashAvailable = New Global.System.Data.DataColumn("CashAvailable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashAvailable)
                ' A qFundCode value longer than 15 characters throws when it is assigned to a row.
                Me.columnqFundCode.MaxLength = 15
                ' Once a row belongs to the table, assigning to its CashAvailable field throws
                ' ReadOnlyException.
                Me.columnCashAvailable.ReadOnly = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GenRCSODCashAvailableRow() As sp_GenRCSODCashAvailableRow
                ' Returns a detached typed row with the table's schema; it joins the table only
                ' when passed to Addsp_GenRCSODCashAvailableRow.
                Return CType(Me.NewRow,sp_GenRCSODCashAvailableRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this factory, which is why every cast to
                ' sp_GenRCSODCashAvailableRow in this class succeeds.
                Return New sp_GenRCSODCashAvailableRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type this table produces, matching
                ' NewRowFromBuilder.
                Return GetType(sp_GenRCSODCashAvailableRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base handlers run first; the typed event is raised only when the hidden event
                ' field is non-Nothing, that is, only when at least one handler is attached, and
                ' it passes on the original row and action.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GenRCSODCashAvailableRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GenRCSODCashAvailableRowChanged(Me, New sp_GenRCSODCashAvailableRowChangeEvent(CType(e.Row,sp_GenRCSODCashAvailableRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed, after the base DataTable's own
                ' RowChanging handlers.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GenRCSODCashAvailableRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GenRCSODCashAvailableRowChanging(Me, New sp_GenRCSODCashAvailableRowChangeEvent(CType(e.Row,sp_GenRCSODCashAvailableRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after the row has been marked deleted, so handlers receive a row in
                ' Deleted state.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GenRCSODCashAvailableRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GenRCSODCashAvailableRowDeleted(Me, New sp_GenRCSODCashAvailableRowChangeEvent(CType(e.Row,sp_GenRCSODCashAvailableRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the deletion takes effect, after the base DataTable's own
                ' RowDeleting handlers.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GenRCSODCashAvailableRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GenRCSODCashAvailableRowDeleting(Me, New sp_GenRCSODCashAvailableRowChangeEvent(CType(e.Row,sp_GenRCSODCashAvailableRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GenRCSODCashAvailableRow(ByVal row As sp_GenRCSODCashAvailableRow)
                ' Rows.Remove removes the row at once instead of only marking it Deleted, so no
                ' deleted-row record stays for a later update pass; use the row's Delete method
                ' when one is needed.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance supplies the namespace value and the serializable
                ' schema used below.
                Dim ds As DsProCshFo = New DsProCshFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 together with Decimal.MaxValue for MaxOccurs lets this wildcard take
                ' zero or any number of XML Schema elements.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element after the schema content.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GenRCSODCashAvailableDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas under the same target namespace, each one is
                ' serialized and compared byte by byte with the DataSet schema, so that an equal
                ' schema is not added a second time.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate so that bytes from the previous
                            ' schema do not stay in the comparison buffer.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only schemas whose serialized lengths are equal reach the byte
                            ' comparison; rewinding both streams first is required because writing
                            ' left them at their ends.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops either at the end of s1 or
                                ' when the two bytes read in the same step differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, so the type is
                                ' returned without adding dsSchema to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return above, so both memory
                        ' streams are closed on every path out of the Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema shares the namespace or no candidate compared equal, so
                ' the DataSet schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GenRCBankDetailDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GenRCBankDetailRow)
            
            ''' <summary>
            ''' The nine column fields below follow the same pattern as in the first table: private
            ''' cached DataColumn references read by the typed accessors.
            ''' </summary>
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            Private columnPlaceFlag As Global.System.Data.DataColumn
            
            Private columnCreditLimit As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnGLBankBalance As Global.System.Data.DataColumn
            
            Private columnInflow As Global.System.Data.DataColumn
            
            Private columnOutflow As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Fixes the table name before InitClass runs, and BeginInit and EndInit bracket
                ' the column creation as in the first table.
                MyBase.New
                Me.TableName = "sp_GenRCBankDetail"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Copied only when the source overrides its DataSet's value, so an inherited
                ' setting keeps following the DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied from the source table.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base restores the serialized schema and rows, and InitVars then rebinds the
                ' nine column fields.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Each column accessor returns its cached field; the field is Nothing until
                    ' the class's initialization has assigned it.
                    Return Me.columnqFundCode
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
            Public ReadOnly Property PlaceFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPlaceFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditLimitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCreditLimit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLBankBalanceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGLBankBalance
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InflowColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnInflow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OutflowColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOutflow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked Deleted until changes are
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenRCBankDetailRow
                Get
                    ' Zero-based; an index outside the row range throws, and the cast relies on
                    ' this table producing sp_GenRCBankDetailRow instances.
                    Return CType(Me.Rows(index),sp_GenRCBankDetailRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of the base RowChanging event, declared with the same handler type
            ''' pattern as the first table's events.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GenRCBankDetailRowChanging As sp_GenRCBankDetailRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
