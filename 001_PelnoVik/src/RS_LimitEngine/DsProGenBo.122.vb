' Defines two strongly typed tables nested in the DsProGenBo data set: one for wrap fee journal
' entry rows with 21 fixed columns, and one for EOD manual journal rows. For the first table,
' InitClass builds the column schema, and the Add overload fills a new row's ItemArray by
' position, so both depend on the same column order. The column fields are shared state. InitClass
' sets them for a new table, while InitVars looks them up again by name after a clone or
' deserialization. The base DataTable's row change and delete hooks are passed on as typed events
' carrying the typed row. GetTypedTableSchema adds the data set's XML schema to a schema set only
' when an identical one is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class SELDALIX_GetWrapFeeJournalEntriesDataTable
            Inherits TypedTableBase(Of SELDALIX_GetWrapFeeJournalEntriesRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base handling, so handlers see the typed row
            ''' before the deletion takes effect.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetWrapFeeJournalEntriesRowDeleting As SELDALIX_GetWrapFeeJournalEntriesRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base handling, when the row is already in the
            ''' Deleted state.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GetWrapFeeJournalEntriesRowDeleted As SELDALIX_GetWrapFeeJournalEntriesRowChangeEventHandler
            
            ''' <summary>
            ''' Adding the row fires the base RowChanging and RowChanged events with the Add action,
            ''' and the overrides below pass these on as the typed changing and changed events.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_GetWrapFeeJournalEntriesRow(ByVal row As SELDALIX_GetWrapFeeJournalEntriesRow)
                ' The row must come from NewSELDALIX_GetWrapFeeJournalEntriesRow on this table. A
                ' row that already belongs to a table cannot be added.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call, with the 21 arguments in exactly the column order
            ''' that InitClass creates, from OP_PK_ID through ip_address.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddSELDALIX_GetWrapFeeJournalEntriesRow(ByVal OP_PK_ID As String, ByVal UW_order_no As String, ByVal client_code As String, ByVal BFECode As String, ByVal branch As String, ByVal fund_id As String, ByVal fund_currency As String, ByVal nav As Decimal, ByVal net_amount As Decimal, ByVal m_net_amount As Decimal, ByVal net_sst_amount As Decimal, ByVal m_net_sst_amount As Decimal, ByVal unit As Decimal, ByVal currency As String, ByVal currency_rate As Decimal, ByVal m_currency_rate As Decimal, ByVal remark As String, ByVal type As String, ByVal workflow_code As String, ByVal ref_no As String, ByVal ip_address As String) As SELDALIX_GetWrapFeeJournalEntriesRow
                ' NewRow goes through NewRowFromBuilder, so the object really is the typed row
                ' class and this cast cannot fail.
                Dim rowSELDALIX_GetWrapFeeJournalEntriesRow As SELDALIX_GetWrapFeeJournalEntriesRow = CType(Me.NewRow,SELDALIX_GetWrapFeeJournalEntriesRow)
                ' Values are matched to columns only by position: the eighth entry, nav, lands in
                ' the eighth column created by InitClass. Reordering either list without the other
                ' silently puts values in the wrong columns or fails a type conversion.
                Dim columnValuesArray() As Object = New Object() {OP_PK_ID, UW_order_no, client_code, BFECode, branch, fund_id, fund_currency, nav, net_amount, m_net_amount, net_sst_amount, m_net_sst_amount, unit, currency, currency_rate, m_currency_rate, remark, type, workflow_code, ref_no, ip_address}
                ' Each value is converted to its column's type as it is assigned, so a string that
                ' cannot become the column type throws here, before anything is added.
                rowSELDALIX_GetWrapFeeJournalEntriesRow.ItemArray = columnValuesArray
                ' Adding checks the column rules set in InitClass, so a null in OP_PK_ID,
                ' client_code, currency, remark or ref_no, or an over-long string, makes the add
                ' fail and the row is not kept.
                Me.Rows.Add(rowSELDALIX_GetWrapFeeJournalEntriesRow)
                Return rowSELDALIX_GetWrapFeeJournalEntriesRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a table made by CreateInstance, which is
                ' why the cast holds. InitVars then points the column fields at the clone's own
                ' Columns collection, so the clone's typed accessors do not refer to this table's
                ' columns.
                Dim cln As SELDALIX_GetWrapFeeJournalEntriesDataTable = CType(MyBase.Clone,SELDALIX_GetWrapFeeJournalEntriesDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Used by the base Clone and Copy, so they produce this typed class rather than a
                ' plain DataTable.
                Return New SELDALIX_GetWrapFeeJournalEntriesDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name. A name that differs from the one used in
                ' InitClass returns Nothing, and typed access through that field fails later
                ' instead of here.
                Me.columnOP_PK_ID = MyBase.Columns("OP_PK_ID")
                Me.columnUW_order_no = MyBase.Columns("UW_order_no")
                Me.columnclient_code = MyBase.Columns("client_code")
                Me.columnBFECode = MyBase.Columns("BFECode")
                Me.columnbranch = MyBase.Columns("branch")
                Me.columnfund_id = MyBase.Columns("fund_id")
                Me.columnfund_currency = MyBase.Columns("fund_currency")
                Me.columnnav = MyBase.Columns("nav")
                Me.columnnet_amount = MyBase.Columns("net_amount")
                Me.columnm_net_amount = MyBase.Columns("m_net_amount")
                Me.columnnet_sst_amount = MyBase.Columns("net_sst_amount")
                Me.columnm_net_sst_amount = MyBase.Columns("m_net_sst_amount")
                Me.columnunit = MyBase.Columns("unit")
                Me.columncurrency = MyBase.Columns("currency")
                Me.columncurrency_rate = MyBase.Columns("currency_rate")
                Me.columnm_currency_rate = MyBase.Columns("m_currency_rate")
                Me.columnremark = MyBase.Columns("remark")
                Me.columntype = MyBase.Columns("type")
                Me.columnworkflow_code = MyBase.Columns("workflow_code")
                Me.columnref_no = MyBase.Columns("ref_no")
                Me.columnip_address = MyBase.Columns("ip_address")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, which fixes the ItemArray positions used by the
                ' Add overload. MappingType.Element writes each value as a child element in XML.
                Me.columnOP_PK_ID = New DataColumn("OP_PK_ID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOP_PK_ID)
                Me.columnUW_order_no = New DataColumn("UW_order_no", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUW_order_no)
                Me.columnclient_code = New DataColumn("client_code", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnclient_code)
                Me.columnBFECode = New DataColumn("BFECode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFECode)
                Me.columnbranch = New DataColumn("branch", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbranch)
                Me.columnfund_id = New DataColumn("fund_id", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfund_id)
                Me.columnfund_currency = New DataColumn("fund_currency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfund_currency)
                Me.columnnav = New DataColumn("nav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnav)
                Me.columnnet_amount = New DataColumn("net_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnet_amount)
                Me.columnm_net_amount = New DataColumn("m_net_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_net_amount)
                Me.columnnet_sst_amount = New DataColumn("net_sst_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnet_sst_amount)
                Me.columnm_net_sst_amount = New DataColumn("m_net_sst_amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_net_sst_amount)
                Me.columnunit = New DataColumn("unit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnunit)
                Me.columncurrency = New DataColumn("currency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncurrency)
                Me.columncurrency_rate = New DataColumn("currency_rate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncurrency_rate)
                Me.columnm_currency_rate = New DataColumn("m_currency_rate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_currency_rate)
                Me.columnremark = New DataColumn("remark", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnremark)
                Me.columntype = New DataColumn("type", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columntype)
                Me.columnworkflow_code = New DataColumn("workflow_code", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnworkflow_code)
                Me.columnref_no = New DataColumn("ref_no", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnref_no)
                Me.columnip_address = New DataColumn("ip_address", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnip_address)
                ' Only OP_PK_ID, client_code, currency, remark and ref_no reject nulls. Every
                ' other column may hold DBNull.
                Me.columnOP_PK_ID.AllowDBNull = false
                ' MaxLength applies only to these string columns. For example, a client_code of 16
                ' characters is rejected, while one of 15 is accepted.
                Me.columnOP_PK_ID.MaxLength = 19
                Me.columnUW_order_no.MaxLength = 50
                Me.columnclient_code.AllowDBNull = false
                Me.columnclient_code.MaxLength = 15
                ' A read-only column cannot be changed on a row that is already in the table, so
                ' values for these columns must be set when the row is built, through the Add
                ' overload or a fill.
                Me.columnBFECode.ReadOnly = true
                Me.columnBFECode.MaxLength = 50
                Me.columnbranch.ReadOnly = true
                Me.columnbranch.MaxLength = 50
                Me.columnfund_id.ReadOnly = true
                Me.columnfund_id.MaxLength = 50
                Me.columnfund_currency.ReadOnly = true
                Me.columnfund_currency.MaxLength = 50
                ' All seven Decimal columns are read-only and none has a null rule, so a row may
                ' leave them as DBNull.
                Me.columnnav.ReadOnly = true
                Me.columnnet_amount.ReadOnly = true
                Me.columnm_net_amount.ReadOnly = true
                Me.columnnet_sst_amount.ReadOnly = true
                Me.columnm_net_sst_amount.ReadOnly = true
                Me.columnunit.ReadOnly = true
                Me.columncurrency.AllowDBNull = false
                Me.columncurrency.MaxLength = 3
                Me.columncurrency_rate.ReadOnly = true
                Me.columnm_currency_rate.ReadOnly = true
                Me.columnremark.AllowDBNull = false
                ' The value is Integer.MaxValue, so remark has in practice no length limit, unlike
                ' the other string columns.
                Me.columnremark.MaxLength = 2147483647
                Me.columntype.ReadOnly = true
                ' type takes at most 4 characters and workflow_code at most 10, and both are also
                ' read-only.
                Me.columntype.MaxLength = 4
                Me.columnworkflow_code.ReadOnly = true
                Me.columnworkflow_code.MaxLength = 10
                Me.columnref_no.AllowDBNull = false
                Me.columnref_no.MaxLength = 20
                Me.columnip_address.ReadOnly = true
                Me.columnip_address.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_GetWrapFeeJournalEntriesRow() As SELDALIX_GetWrapFeeJournalEntriesRow
                ' The returned row is detached. It must be filled and passed to the single-row Add
                ' overload before it belongs to the table.
                Return CType(Me.NewRow,SELDALIX_GetWrapFeeJournalEntriesRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this, which makes every row in this table the typed row
                ' class. The casts in the Add overload and the event overrides rely on this.
                Return New SELDALIX_GetWrapFeeJournalEntriesRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class to use when it creates typed row arrays.
                Return GetType(SELDALIX_GetWrapFeeJournalEntriesRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handling runs first, so plain RowChanged handlers fire before the typed
                ' event. The cast is sound because every row comes from NewRowFromBuilder.
                MyBase.OnRowChanged(e)
                RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowChanged(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is committed, so a handler of the typed changing event
                ' sees the row before the new values take effect.
                MyBase.OnRowChanging(e)
                RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowChanging(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The row passed on is already marked Deleted, so handlers of the typed deleted
                ' event cannot read its current values.
                MyBase.OnRowDeleted(e)
                RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowDeleted(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before the row is marked Deleted, while its current values can still be
                ' read.
                MyBase.OnRowDeleting(e)
                RaiseEvent SELDALIX_GetWrapFeeJournalEntriesRowDeleting(Me, New SELDALIX_GetWrapFeeJournalEntriesRowChangeEvent(CType(e.Row,SELDALIX_GetWrapFeeJournalEntriesRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_GetWrapFeeJournalEntriesRow(ByVal row As SELDALIX_GetWrapFeeJournalEntriesRow)
                ' Rows.Remove takes the row out of the table entirely, unlike Delete, which only
                ' marks it Deleted for a later update. A removed row therefore leaves no deletion
                ' to send to the database.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                ' Builds the XML type for this table. It allows any number of XML Schema elements,
                ' requires one diffgram element, and fixes two attributes: the data set namespace
                ' and this table's type name.
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                ' A new data set is created only to read its Namespace and its serializable
                ' schema; no rows are used.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs of 0 with MaxOccurs of Decimal.MaxValue means zero or more schema
                ' elements.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs of 1 with no MaxOccurs set means the diffgram element must appear
                ' exactly once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SELDALIX_GetWrapFeeJournalEntriesDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The data set schema is added to xs at the end unless a byte-for-byte identical
                ' schema is already registered under the same target namespace.
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                ' Byte comparison is needed only when the namespace is already present. Otherwise
                ' the method goes straight to the add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim currentSchema As Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            currentSchema = CType(schemas.Current,Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written, so bytes from an
                            ' earlier candidate cannot affect the length test or the comparison.
                            s2.SetLength(0)
                            currentSchema.Write(s2)
                            ' Schemas of different lengths cannot be identical, so the byte loop
                            ' runs only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the end of s1 or at the first differing byte. For two
                                ' 3-byte streams that differ at the second byte, both reads
                                ' advance, so s1.Position ends at 2, not 3, and no match is
                                ' reported.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already in xs, so it returns without
                                    ' adding a duplicate. The Finally block still closes both
                                    ' streams.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early return on a match and any
                        ' exception from writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no registered schema matched byte for
                ' byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SELDALIX_GenerateEODManualJournalDataTable
            Inherits TypedTableBase(Of SELDALIX_GenerateEODManualJournalRow)
            
            ''' <summary>
            ''' Sets the table name, then builds the columns between BeginInit and EndInit, so the
            ''' column setup is handled as one initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' Rows and XML are matched to this table by this name, so it must match the name
                ' the data set expects.
                Me.TableName = "SELDALIX_GenerateEODManualJournal"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies only table-level settings, not columns or rows. table.DataSet is read
                ' without a check, so the source table must belong to a data set.
                MyBase.New
                Me.TableName = table.TableName
                ' A setting is copied only when it differs from the source's data set, so a
                ' setting that matches the data set keeps following the data set.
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
                ' Prefix and MinimumCapacity are copied unconditionally, since they are not
                ' inherited from the data set.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores columns and rows from the serialized data.
                ' InitVars must follow it to bind the column fields to the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLKeyColumn() As DataColumn
                Get
                    ' Returns the field bound by InitClass or InitVars. It is Nothing if InitVars
                    ' could not find a column named GLKey.
                    Return Me.columnGLKey
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property JournalIDColumn() As DataColumn
                Get
                    Return Me.columnJournalID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLCodeColumn() As DataColumn
                Get
                    Return Me.columnGLCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As DataColumn
                Get
                    Return Me.columnAmount
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property branchColumn() As DataColumn
                Get
                    Return Me.columnbranch
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitPricingFlagColumn() As DataColumn
                Get
                    Return Me.columnUnitPricingFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Equal to Rows.Count, which still includes rows marked Deleted until changes
                    ' are accepted. Browsable(false) keeps it out of designer property lists.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GenerateEODManualJournalRow
                Get
                    ' index must be from 0 to Count - 1, and any other value throws. A row marked
                    ' Deleted is still returned at its position.
                    Return CType(Me.Rows(index),SELDALIX_GenerateEODManualJournalRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
