' Holds part of a typed DataSet: one table of bank-interest journal entries and one table of ISIN,
' average-cost, account and exchange data. FENNODEX_AIMS_CAVCDataTable creates its columns once in
' InitClass when constructed with no arguments. After Clone or deserialization, InitVars looks the
' columns up again by name, so the column fields and properties point at the right objects. New
' rows come from NewRow, and the NewRowFromBuilder override makes it produce the typed row class,
' which the CType casts rely on. GetTypedTableSchema describes the table for XML serialization and
' adds the DataSet's schema to the caller's schema set unless a byte-identical copy is already
' there.
Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_GetCNDNJournalEntries_BankInterestDataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_GetCNDNJournalEntries_BankInterestRow)
            
            ''' <summary>
            ''' Creates the nineteen columns in a fixed order, then sets their rules. An ItemArray
            ''' assigned to a row of this table maps values to columns by this index order, so
            ''' reordering the Add calls moves every positional value to a different column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnOP_PK_ID = New Global.System.Data.DataColumn("OP_PK_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOP_PK_ID)
                Me.columnUW_order_no = New Global.System.Data.DataColumn("UW_order_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUW_order_no)
                Me.columnclient_code = New Global.System.Data.DataColumn("client_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnclient_code)
                Me.columnBFECode = New Global.System.Data.DataColumn("BFECode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFECode)
                Me.columnbranch = New Global.System.Data.DataColumn("branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbranch)
                Me.columnfund_id = New Global.System.Data.DataColumn("fund_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfund_id)
                Me.columnfund_currency = New Global.System.Data.DataColumn("fund_currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfund_currency)
                ' nav, net_amount, m_net_amount, unit, currency_rate and m_currency_rate are
                ' Decimal columns. A value assigned to them is converted to Decimal, and one that
                ' cannot be converted, such as the string "abc", makes the assignment throw
                ' ArgumentException.
                Me.columnnav = New Global.System.Data.DataColumn("nav", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnav)
                Me.columnnet_amount = New Global.System.Data.DataColumn("net_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnet_amount)
                Me.columnm_net_amount = New Global.System.Data.DataColumn("m_net_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_net_amount)
                Me.columnunit = New Global.System.Data.DataColumn("unit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnunit)
                Me.columncurrency = New Global.System.Data.DataColumn("currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncurrency)
                Me.columncurrency_rate = New Global.System.Data.DataColumn("currency_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columncurrency_rate)
                Me.columnm_currency_rate = New Global.System.Data.DataColumn("m_currency_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnm_currency_rate)
                Me.columnremark = New Global.System.Data.DataColumn("remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnremark)
                Me.columntype = New Global.System.Data.DataColumn("type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columntype)
                Me.columnworkflow_code = New Global.System.Data.DataColumn("workflow_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnworkflow_code)
                Me.columnref_no = New Global.System.Data.DataColumn("ref_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnref_no)
                Me.columnip_address = New Global.System.Data.DataColumn("ip_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnip_address)
                ' The third argument marks this unique constraint as the primary key. That lets
                ' Rows.Find look rows up by OP_PK_ID. While constraints are enforced, adding a
                ' second row with an OP_PK_ID already in the table throws ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOP_PK_ID}, true))
                Me.columnOP_PK_ID.AllowDBNull = false
                Me.columnOP_PK_ID.Unique = true
                ' MaxLength limits the string length. Assigning a 20-character OP_PK_ID throws
                ' ArgumentException, so the row never gets the value.
                Me.columnOP_PK_ID.MaxLength = 19
                Me.columnUW_order_no.MaxLength = 50
                ' Columns with AllowDBNull false reject DBNull: a row missing client_code,
                ' currency, remark, ref_no or OP_PK_ID throws NoNullAllowedException when it is
                ' added.
                Me.columnclient_code.AllowDBNull = false
                Me.columnclient_code.MaxLength = 15
                ' For columns marked ReadOnly, assigning a value throws ReadOnlyException once the
                ' row belongs to the table. Their values must be set while the row is still
                ' detached, for example through ItemArray before Add.
                Me.columnBFECode.ReadOnly = true
                Me.columnBFECode.MaxLength = 50
                Me.columnbranch.ReadOnly = true
                Me.columnbranch.MaxLength = 50
                Me.columnfund_id.ReadOnly = true
                Me.columnfund_id.MaxLength = 50
                Me.columnfund_currency.ReadOnly = true
                Me.columnfund_currency.MaxLength = 50
                Me.columnnav.ReadOnly = true
                Me.columnnet_amount.ReadOnly = true
                Me.columnunit.ReadOnly = true
                Me.columncurrency.AllowDBNull = false
                Me.columncurrency.MaxLength = 3
                Me.columnremark.AllowDBNull = false
                ' remark's MaxLength is Int32.MaxValue, so its length is not limited in practice,
                ' but a value must still be present because AllowDBNull is false.
                Me.columnremark.MaxLength = 2147483647
                Me.columntype.ReadOnly = true
                Me.columntype.MaxLength = 2
                Me.columnworkflow_code.ReadOnly = true
                Me.columnworkflow_code.MaxLength = 10
                Me.columnref_no.AllowDBNull = false
                Me.columnref_no.MaxLength = 20
                Me.columnip_address.ReadOnly = true
                Me.columnip_address.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_GetCNDNJournalEntries_BankInterestRow() As SELDALIX_GetCNDNJournalEntries_BankInterestRow
                ' Returns a detached row whose columns hold their defaults. The row is not in Rows
                ' and raises no row events until it is added.
                Return CType(Me.NewRow,SELDALIX_GetCNDNJournalEntries_BankInterestRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Makes NewRow hand back the typed row class. The casts in
                ' NewSELDALIX_GetCNDNJournalEntries_BankInterestRow and AddFENNODEX_AIMS_CAVCRow
                ' depend on this.
                Return New SELDALIX_GetCNDNJournalEntries_BankInterestRow(builder)
            End Function
            
            ''' <summary>
            ''' The base DataTable uses this type when it builds row arrays. Arrays returned by
            ''' calls such as Select therefore hold the typed row class and can be cast to it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(SELDALIX_GetCNDNJournalEntries_BankInterestRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first, so the untyped RowChanged event fires before the typed
            ''' one. The typed event fires for both adds and edits, and e.Action tells them apart.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent SELDALIX_GetCNDNJournalEntries_BankInterestRowChanged(Me, New SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEvent(CType(e.Row,SELDALIX_GetCNDNJournalEntries_BankInterestRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before the change is applied. An exception thrown by a handler of either event
            ''' reaches the code that made the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent SELDALIX_GetCNDNJournalEntries_BankInterestRowChanging(Me, New SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEvent(CType(e.Row,SELDALIX_GetCNDNJournalEntries_BankInterestRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' After this event the row is in the Deleted state, and reading its current values
            ''' throws DeletedRowInaccessibleException. Handlers should read DataRowVersion.Original
            ''' instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent SELDALIX_GetCNDNJournalEntries_BankInterestRowDeleted(Me, New SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEvent(CType(e.Row,SELDALIX_GetCNDNJournalEntries_BankInterestRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires while the row still holds its current values, so handlers can still read them
            ''' here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent SELDALIX_GetCNDNJournalEntries_BankInterestRowDeleting(Me, New SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEvent(CType(e.Row,SELDALIX_GetCNDNJournalEntries_BankInterestRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_GetCNDNJournalEntries_BankInterestRow(ByVal row As SELDALIX_GetCNDNJournalEntries_BankInterestRow)
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds a complex type whose content is any number of XML Schema elements
                ' followed by exactly one diffgram element. It carries two fixed attributes, the
                ' DataSet namespace and this table's type name. A reader matches these against
                ' serialized table data.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema element appear any
                ' number of times, from none to unbounded.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs keeps its default of 1, so exactly one diffgram element is expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SELDALIX_GetCNDNJournalEntries_BankInterestDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The duplicate check runs only when the set already has schemas for the DataSet's
                ' target namespace. Otherwise the schema is added straight away below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once to s1. Each existing schema in the
                        ' same namespace is written to s2, which SetLength(0) empties first, so
                        ' the two are compared as serialized bytes rather than as objects.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths are skipped without a byte scan. For
                            ' equal lengths the loop stops at the first byte pair that differs.
                            ' With 400 bytes each and a difference at byte 37, Position stops at
                            ' 38, which is not 400, so the next schema is tried.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When every byte pair matched, the loop ends with Position equal
                                ' to Length. The method then returns without adding anything,
                                ' which keeps a second identical schema out of the set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on the early return, on a normal
                        ' exit from the loop, and on an exception raised while writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no existing schema matched byte for
                ' byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FENNODEX_AIMS_CAVCDataTable
            Inherits Global.System.Data.TypedTableBase(Of FENNODEX_AIMS_CAVCRow)
            
            ''' <summary>
            ''' The column fields are set by InitClass on fresh construction and by InitVars after
            ''' Clone or deserialization. The column properties return these fields, so they are
            ''' Nothing until one of those methods has run.
            ''' </summary>
            Private columnID As Global.System.Data.DataColumn
            
            Private columnISIN As Global.System.Data.DataColumn
            
            Private columnAvgCost As Global.System.Data.DataColumn
            
            Private columnAccount As Global.System.Data.DataColumn
            
            Private columnExchange As Global.System.Data.DataColumn
            
            Private columnFixedValue As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass, so creating the columns and setting
                ' their rules form one initialization step on the new, empty table.
                MyBase.New
                Me.TableName = "FENNODEX_AIMS_CAVC"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, so two CultureInfo objects named "en-US"
                ' count as equal and Locale is not copied.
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
                ' The base constructor restores the table, including its columns, from the
                ' serialized data. InitVars then binds the column fields to those columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnISIN
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AvgCostColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAvgCost
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchangeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchange
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FixedValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFixedValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Matches Rows.Count, which includes rows marked Deleted until changes are
                    ' accepted. Browsable(false) hides this property from property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FENNODEX_AIMS_CAVCRow
                Get
                    ' index runs from 0 to Count - 1. An index outside that range makes the Rows
                    ' indexer throw IndexOutOfRangeException before the cast runs.
                    Return CType(Me.Rows(index),FENNODEX_AIMS_CAVCRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_CAVCRowChanging As FENNODEX_AIMS_CAVCRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_CAVCRowChanged As FENNODEX_AIMS_CAVCRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_CAVCRowDeleting As FENNODEX_AIMS_CAVCRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_CAVCRowDeleted As FENNODEX_AIMS_CAVCRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFENNODEX_AIMS_CAVCRow(ByVal row As FENNODEX_AIMS_CAVCRow)
                ' The row must be detached and created by this table, for example with
                ' NewFENNODEX_AIMS_CAVCRow. A row that already belongs to a table makes Rows.Add
                ' throw ArgumentException.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFENNODEX_AIMS_CAVCRow(ByVal ID As String, ByVal ISIN As String, ByVal AvgCost As Decimal, ByVal Account As String, ByVal Exchange As String, ByVal FixedValue As String) As FENNODEX_AIMS_CAVCRow
                ' Fills all six values by position, in the column order InitClass sets up: ID,
                ' ISIN, AvgCost, Account, Exchange, FixedValue. The read-only columns can take
                ' values here only because the row is still detached. An ID of "AB" breaks
                ' MaxLength 1 and throws ArgumentException at the ItemArray assignment, so the row
                ' is never added.
                Dim rowFENNODEX_AIMS_CAVCRow As FENNODEX_AIMS_CAVCRow = CType(Me.NewRow,FENNODEX_AIMS_CAVCRow)
                Dim columnValuesArray() As Object = New Object() {ID, ISIN, AvgCost, Account, Exchange, FixedValue}
                rowFENNODEX_AIMS_CAVCRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowFENNODEX_AIMS_CAVCRow)
                Return rowFENNODEX_AIMS_CAVCRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema but no rows. InitVars then binds the copy's
                ' column fields to its own columns, because the copy's fields do not refer to this
                ' table's columns.
                Dim cln As FENNODEX_AIMS_CAVCDataTable = CType(MyBase.Clone,FENNODEX_AIMS_CAVCDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base Clone produce an object of this typed class instead of a plain
                ' DataTable.
                Return New FENNODEX_AIMS_CAVCDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are found by name, and the string indexer returns Nothing for an unknown
                ' name. Renaming a column in InitClass without changing it here would make the
                ' matching property return Nothing after Clone or deserialization.
                Me.columnID = MyBase.Columns("ID")
                Me.columnISIN = MyBase.Columns("ISIN")
                Me.columnAvgCost = MyBase.Columns("AvgCost")
                Me.columnAccount = MyBase.Columns("Account")
                Me.columnExchange = MyBase.Columns("Exchange")
                Me.columnFixedValue = MyBase.Columns("FixedValue")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the six columns must stay aligned with the ItemArray in
                ' AddFENNODEX_AIMS_CAVCRow, which assigns values by position.
                Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                Me.columnISIN = New Global.System.Data.DataColumn("ISIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISIN)
                Me.columnAvgCost = New Global.System.Data.DataColumn("AvgCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAvgCost)
                Me.columnAccount = New Global.System.Data.DataColumn("Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccount)
                Me.columnExchange = New Global.System.Data.DataColumn("Exchange", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchange)
                Me.columnFixedValue = New Global.System.Data.DataColumn("FixedValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFixedValue)
                ' ID holds at most one character and, being read-only, can only be given a value
                ' before the row is added.
                Me.columnID.ReadOnly = true
                Me.columnID.MaxLength = 1
                ' ISIN and Account are this table's only non-nullable columns. The table defines
                ' no key or unique constraint, so rows with identical values are all accepted.
                Me.columnISIN.AllowDBNull = false
                Me.columnISIN.MaxLength = 50
                Me.columnAvgCost.ReadOnly = true
                Me.columnAccount.AllowDBNull = false
                Me.columnAccount.MaxLength = 15
                Me.columnExchange.ReadOnly = true
                Me.columnExchange.MaxLength = 100
                Me.columnFixedValue.ReadOnly = true
                Me.columnFixedValue.MaxLength = 1
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFENNODEX_AIMS_CAVCRow() As FENNODEX_AIMS_CAVCRow
                ' Returns a detached row. Values set on it stay outside the table until the row is
                ' passed to AddFENNODEX_AIMS_CAVCRow.
                Return CType(Me.NewRow,FENNODEX_AIMS_CAVCRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
