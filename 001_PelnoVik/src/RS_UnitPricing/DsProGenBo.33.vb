' Defines two strongly typed tables of the DsProGenBo dataset: one with instrument and trade
' fields, and one with daily position rows that repeat a group of booking fields. Each table
' builds its columns once, with type, length, read-only and null rules, and keeps a field per
' column. When a table is rebuilt from serialized data, it rebinds those fields by column name.
' Base DataTable row events are raised again as typed events whose row is already cast to the
' table's row class. For XML serialization, a shared schema method describes the table as a
' diffgram-bearing type and registers the dataset schema once per schema set.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization

Namespace RS_UnitPricing
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class sp_BBG_ZALRORENTranCshDataTable
            Inherits TypedTableBase(Of sp_BBG_ZALRORENTranCshRow)
            
            ''' <summary>
            ''' Rebinds every column field to the column of the same name already in the base
            ''' Columns collection, for when the columns exist before this object's fields are set,
            ''' such as after deserialization. The name lookup returns Nothing when a name is
            ''' absent, so renaming a column in InitClass without renaming it here leaves that field
            ''' Nothing. Any later access through the field then fails with a null reference rather
            ''' than at this point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' The lookups are by name, not by position, so the order of these lines need not
                ' match the order in which InitClass adds the columns.
                Me.columnOPERATION_TYPE = MyBase.Columns("OPERATION_TYPE")
                Me.columnPP_NUMBER = MyBase.Columns("PP_NUMBER")
                Me.columnTICKER = MyBase.Columns("TICKER")
                Me.columnPROGRAM_TYPE = MyBase.Columns("PROGRAM_TYPE")
                Me.columnCOUPON = MyBase.Columns("COUPON")
                Me.columnMATURITY_DATE = MyBase.Columns("MATURITY_DATE")
                Me.columnCURRENCY = MyBase.Columns("CURRENCY")
                Me.columnSERIES = MyBase.Columns("SERIES")
                Me.columnPERM_RULE = MyBase.Columns("PERM_RULE")
                Me.columnCOUPON_FREQUENCY = MyBase.Columns("COUPON_FREQUENCY")
                Me.columnFIRST_COUPON_DATE = MyBase.Columns("FIRST_COUPON_DATE")
                Me.columnDELIVERY_TYPE = MyBase.Columns("DELIVERY_TYPE")
                Me.columnUSER_DEFINED_ID = MyBase.Columns("USER_DEFINED_ID")
                Me.columnSETTLE_TYPE = MyBase.Columns("SETTLE_TYPE")
                Me.columnCALC_TYPE = MyBase.Columns("CALC_TYPE")
                Me.columnDAY_TYPE = MyBase.Columns("DAY_TYPE")
                Me.columnANNOUNCE_DATE = MyBase.Columns("ANNOUNCE_DATE")
                Me.columnPAR_AMOUNT = MyBase.Columns("PAR_AMOUNT")
                Me.columnISSUE_DATE = MyBase.Columns("ISSUE_DATE")
                Me.columnMIN_PIECE = MyBase.Columns("MIN_PIECE")
                Me.columnFIRST_SETTLE_DATE = MyBase.Columns("FIRST_SETTLE_DATE")
                Me.columnMIN_INCREMENT = MyBase.Columns("MIN_INCREMENT")
                Me.columnISSUE_AMOUNT = MyBase.Columns("ISSUE_AMOUNT")
                Me.columnISSUE_PRICE = MyBase.Columns("ISSUE_PRICE")
                Me.columnSecurity = MyBase.Columns("Security")
                Me.columnSide = MyBase.Columns("Side")
                Me.columnQuantity = MyBase.Columns("Quantity")
                Me.columnAccount = MyBase.Columns("Account")
                Me.columnBroker = MyBase.Columns("Broker")
                Me.columnPrice = MyBase.Columns("Price")
                Me.columnTrade_Flat = MyBase.Columns("Trade_Flat")
            End Sub
            
            ''' <summary>
            ''' Creates all 31 columns and adds them in a fixed order, which sets their ordinals:
            ''' OPERATION_TYPE is ordinal 0, TICKER is 2, and Trade_Flat is 30. The column rules are
            ''' applied only after every column has been added. The table constructors call this
            ''' between BeginInit and EndInit, so it runs while the table is in its init state.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' All columns use MappingType.Element, so each value is written as a child element
                ' of the row element in XML output, not as an attribute.
                Me.columnOPERATION_TYPE = New Global.System.Data.DataColumn("OPERATION_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOPERATION_TYPE)
                Me.columnPP_NUMBER = New Global.System.Data.DataColumn("PP_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPP_NUMBER)
                Me.columnTICKER = New Global.System.Data.DataColumn("TICKER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTICKER)
                Me.columnPROGRAM_TYPE = New Global.System.Data.DataColumn("PROGRAM_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROGRAM_TYPE)
                ' COUPON is a Double column. MATURITY_DATE, ISSUE_DATE and FIRST_SETTLE_DATE are
                ' Date columns. FIRST_COUPON_DATE and ANNOUNCE_DATE are String columns, so date
                ' parsing for those two is left to whoever reads them.
                Me.columnCOUPON = New Global.System.Data.DataColumn("COUPON", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCOUPON)
                Me.columnMATURITY_DATE = New Global.System.Data.DataColumn("MATURITY_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMATURITY_DATE)
                Me.columnCURRENCY = New Global.System.Data.DataColumn("CURRENCY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCURRENCY)
                ' SERIES is a Long column. SETTLE_TYPE, CALC_TYPE, DAY_TYPE, PAR_AMOUNT and Price
                ' are Integer columns, so they hold whole numbers only. Quantity is the one
                ' Decimal column.
                Me.columnSERIES = New Global.System.Data.DataColumn("SERIES", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSERIES)
                Me.columnPERM_RULE = New Global.System.Data.DataColumn("PERM_RULE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPERM_RULE)
                Me.columnCOUPON_FREQUENCY = New Global.System.Data.DataColumn("COUPON_FREQUENCY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCOUPON_FREQUENCY)
                Me.columnFIRST_COUPON_DATE = New Global.System.Data.DataColumn("FIRST_COUPON_DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFIRST_COUPON_DATE)
                Me.columnDELIVERY_TYPE = New Global.System.Data.DataColumn("DELIVERY_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDELIVERY_TYPE)
                Me.columnUSER_DEFINED_ID = New Global.System.Data.DataColumn("USER_DEFINED_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUSER_DEFINED_ID)
                Me.columnSETTLE_TYPE = New Global.System.Data.DataColumn("SETTLE_TYPE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSETTLE_TYPE)
                Me.columnCALC_TYPE = New Global.System.Data.DataColumn("CALC_TYPE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCALC_TYPE)
                Me.columnDAY_TYPE = New Global.System.Data.DataColumn("DAY_TYPE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDAY_TYPE)
                Me.columnANNOUNCE_DATE = New Global.System.Data.DataColumn("ANNOUNCE_DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnANNOUNCE_DATE)
                Me.columnPAR_AMOUNT = New Global.System.Data.DataColumn("PAR_AMOUNT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPAR_AMOUNT)
                Me.columnISSUE_DATE = New Global.System.Data.DataColumn("ISSUE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISSUE_DATE)
                Me.columnMIN_PIECE = New Global.System.Data.DataColumn("MIN_PIECE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMIN_PIECE)
                Me.columnFIRST_SETTLE_DATE = New Global.System.Data.DataColumn("FIRST_SETTLE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFIRST_SETTLE_DATE)
                Me.columnMIN_INCREMENT = New Global.System.Data.DataColumn("MIN_INCREMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMIN_INCREMENT)
                Me.columnISSUE_AMOUNT = New Global.System.Data.DataColumn("ISSUE_AMOUNT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISSUE_AMOUNT)
                Me.columnISSUE_PRICE = New Global.System.Data.DataColumn("ISSUE_PRICE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISSUE_PRICE)
                Me.columnSecurity = New Global.System.Data.DataColumn("Security", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecurity)
                Me.columnSide = New Global.System.Data.DataColumn("Side", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSide)
                Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnQuantity)
                Me.columnAccount = New Global.System.Data.DataColumn("Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccount)
                Me.columnBroker = New Global.System.Data.DataColumn("Broker", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBroker)
                Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                Me.columnTrade_Flat = New Global.System.Data.DataColumn("Trade_Flat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrade_Flat)
                ' Columns marked ReadOnly reject a value change once the row belongs to the table.
                ' New rows can still receive their values before Rows.Add, and fills from a data
                ' source can still load them.
                Me.columnOPERATION_TYPE.ReadOnly = true
                ' MaxLength is enforced on assignment. A value longer than the limit is rejected
                ' with an exception: for example, a 4-character string in OPERATION_TYPE, whose
                ' limit is 3, fails.
                Me.columnOPERATION_TYPE.MaxLength = 3
                Me.columnPP_NUMBER.ReadOnly = true
                ' Many string columns, PP_NUMBER among them, allow at most one character. A
                ' two-character value such as "AB" is rejected, while an empty string or DBNull is
                ' accepted.
                Me.columnPP_NUMBER.MaxLength = 1
                ' TICKER has a 50-character limit but is not ReadOnly. It is one of the few
                ' columns that can be edited after the row is added.
                Me.columnTICKER.MaxLength = 50
                Me.columnPROGRAM_TYPE.ReadOnly = true
                Me.columnPROGRAM_TYPE.MaxLength = 3
                Me.columnCOUPON.ReadOnly = true
                ' MATURITY_DATE, ISSUE_DATE, FIRST_SETTLE_DATE and Quantity are the only non-null
                ' columns. A row left with DBNull in any of them raises NoNullAllowedException
                ' when it is added to the table or when the value is set.
                Me.columnMATURITY_DATE.AllowDBNull = false
                Me.columnCURRENCY.ReadOnly = true
                Me.columnCURRENCY.MaxLength = 3
                Me.columnSERIES.ReadOnly = true
                Me.columnPERM_RULE.ReadOnly = true
                Me.columnPERM_RULE.MaxLength = 4
                Me.columnCOUPON_FREQUENCY.ReadOnly = true
                Me.columnCOUPON_FREQUENCY.MaxLength = 1
                Me.columnFIRST_COUPON_DATE.ReadOnly = true
                Me.columnFIRST_COUPON_DATE.MaxLength = 1
                Me.columnDELIVERY_TYPE.ReadOnly = true
                Me.columnDELIVERY_TYPE.MaxLength = 1
                Me.columnUSER_DEFINED_ID.ReadOnly = true
                Me.columnUSER_DEFINED_ID.MaxLength = 1
                Me.columnSETTLE_TYPE.ReadOnly = true
                Me.columnCALC_TYPE.ReadOnly = true
                Me.columnDAY_TYPE.ReadOnly = true
                Me.columnANNOUNCE_DATE.ReadOnly = true
                Me.columnANNOUNCE_DATE.MaxLength = 1
                Me.columnPAR_AMOUNT.ReadOnly = true
                Me.columnISSUE_DATE.AllowDBNull = false
                Me.columnMIN_PIECE.ReadOnly = true
                Me.columnMIN_PIECE.MaxLength = 1
                Me.columnFIRST_SETTLE_DATE.AllowDBNull = false
                Me.columnMIN_INCREMENT.ReadOnly = true
                Me.columnMIN_INCREMENT.MaxLength = 1
                Me.columnISSUE_AMOUNT.ReadOnly = true
                Me.columnISSUE_AMOUNT.MaxLength = 1
                Me.columnISSUE_PRICE.ReadOnly = true
                Me.columnISSUE_PRICE.MaxLength = 1
                Me.columnSecurity.ReadOnly = true
                Me.columnSecurity.MaxLength = 1
                Me.columnSide.ReadOnly = true
                Me.columnSide.MaxLength = 1
                ' Quantity is both non-null and writable. It can be changed on a row already in
                ' the table, but it cannot be cleared to DBNull.
                Me.columnQuantity.AllowDBNull = false
                Me.columnAccount.ReadOnly = true
                Me.columnAccount.MaxLength = 50
                Me.columnBroker.ReadOnly = true
                ' Broker strings are limited to 7 characters, and Account strings to 50.
                Me.columnBroker.MaxLength = 7
                Me.columnPrice.ReadOnly = true
                Me.columnTrade_Flat.ReadOnly = true
                Me.columnTrade_Flat.MaxLength = 1
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with the columns' default values. The caller must fill the
            ''' non-null columns and then add the row through Rows.Add before it is part of the
            ''' table. The cast is valid because the base NewRow creates its rows through
            ''' NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Newsp_BBG_ZALRORENTranCshRow() As sp_BBG_ZALRORENTranCshRow
                Return CType(Me.NewRow,sp_BBG_ZALRORENTranCshRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this for every row it creates, including rows made during
            ''' fills, merges and deserialization. That is why any row in this table can be cast to
            ''' sp_BBG_ZALRORENTranCshRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_BBG_ZALRORENTranCshRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to use when it creates arrays of rows, so those
            ''' arrays hold the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_BBG_ZALRORENTranCshRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so untyped RowChanged subscribers see the change before
            ''' the typed event is raised. e.Action reports whether the row was added, changed,
            ''' committed or rolled back.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent sp_BBG_ZALRORENTranCshRowChanged(Me, New sp_BBG_ZALRORENTranCshRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranCshRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' This runs before a change is applied. An exception thrown by a subscriber to either
            ''' the base or the typed event aborts the add or edit that triggered it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent sp_BBG_ZALRORENTranCshRowChanging(Me, New sp_BBG_ZALRORENTranCshRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranCshRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' By the time this event is raised, the row is in the Deleted state. Reading its
            ''' current values in a handler throws DeletedRowInaccessibleException, so handlers that
            ''' need the old data must request the Original version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_BBG_ZALRORENTranCshRowDeleted(Me, New sp_BBG_ZALRORENTranCshRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranCshRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' This runs before a deletion. Handlers can still read the row's current values here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_BBG_ZALRORENTranCshRowDeleting(Me, New sp_BBG_ZALRORENTranCshRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranCshRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row at once instead of marking it Deleted. A later adapter
            ''' update therefore sends no delete for it; use the row's Delete method when the
            ''' deletion must reach the data source.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Removesp_BBG_ZALRORENTranCshRow(ByVal row As sp_BBG_ZALRORENTranCshRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type used when this table is serialized on its own. The type
            ''' allows any number of XML Schema elements followed by at least one diffgram element,
            ''' and carries fixed namespace and tableTypeName attributes. The method also makes sure
            ''' the full dataset schema is in xs, adding it only when no schema already present in
            ''' xs under the same target namespace serializes to matching bytes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset instance is created only to read its Namespace and serializable
                ' schema. No data from it is used.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means the schema block may appear
                ' any number of times, including none. The diffgram block below has MinOccurs 1,
                ' so it must appear at least once.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates these elements only when a matching schema is available
                ' and otherwise accepts them as they are.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace attribute takes the dataset's Namespace, so changing the
                ' dataset namespace changes the schema emitted for this table.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This fixed string must match the table class name; renaming the class without
                ' changing it leaves the schema naming the old type.
                attribute2.FixedValue = "sp_BBG_ZALRORENTranCshDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison runs only when xs already holds schemas for the dataset's target
                ' namespace. Otherwise control falls through to xs.Add at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1, and each candidate schema is
                        ' written into s2, so both are compared in their serialized forms.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before each candidate, so a shorter schema
                            ' does not keep stale bytes left over from a longer one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length check first skips the byte loop for candidates of a
                            ' different size. For example, a candidate of 1,180 bytes is never
                            ' compared byte by byte against a 1,200-byte s1.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per test. The loop stops at the
                                ' first byte pair that differs or when s1 reaches its end, and the
                                ' check below treats reaching the end as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' Returning here skips xs.Add, so the same dataset schema is
                                    ' not registered twice. The Finally block still closes both
                                    ' streams.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closing both streams in Finally releases them on every exit path: the
                        ' early Return, a normal loop end, or an exception from schema writing.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when no candidate matched or the namespace was absent. The
                ' dataset schema is then added to xs, and the table type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_CYSATIX_DailyPositionDataTable
            Inherits TypedTableBase(Of sp_CYSATIX_DailyPositionRow)
            
            ''' <summary>
            ''' Each column field is set by InitClass or by InitVars and is returned unchanged by
            ''' the matching Column property. It is Nothing until one of those has run.
            ''' </summary>
            Private columnISIN As DataColumn
            
            Private columnPOS_CUR_PAR As DataColumn
            
            Private columnPOS_DATE As DataColumn
            
            Private columnPOS_FACE As DataColumn
            
            Private columnSEDOL As DataColumn
            
            Private columnPORTFOLIO As DataColumn
            
            Private columnBOOK_FX_RATE As DataColumn
            
            Private columnCUSIP As DataColumn
            
            Private columnCLIENT_ID As DataColumn
            
            Private columnBOOK_DATE As DataColumn
            
            Private columnBOOK_PRICE As DataColumn
            
            Private columnBOOK_YIELD As DataColumn
            
            Private columnBOOK_TYPE As DataColumn
            
            Private columnBOOK_VALUE As DataColumn
            
            ''' <summary>
            ''' The _2 and _3 (and later) BOOK fields repeat the BOOK_TYPE, BOOK_DATE, BOOK_YIELD,
            ''' BOOK_PRICE and BOOK_VALUE group, giving one row room for several such groups side by
            ''' side.
            ''' </summary>
            Private columnBOOK_TYPE_2 As DataColumn
            
            Private columnBOOK_DATE_2 As DataColumn
            
            Private columnBOOK_YIELD_2 As DataColumn
            
            Private columnBOOK_PRICE_2 As DataColumn
            
            Private columnBOOK_VALUE_2 As DataColumn
            
            Private columnBOOK_TYPE_3 As DataColumn
            
            Private columnBOOK_DATE_3 As DataColumn
            
            Private columnBOOK_YIELD_3 As DataColumn
            
            Private columnBOOK_PRICE_3 As DataColumn
            
            Private columnBOOK_VALUE_3 As DataColumn
            
            Private columnBOOK_TYPE_4 As DataColumn
            
            Private columnBOOK_DATE_4 As DataColumn
            
            Private columnBOOK_YIELD_4 As DataColumn
            
            Private columnBOOK_PRICE_4 As DataColumn
            
            Private columnBOOK_VALUE_4 As DataColumn
            
            ''' <summary>
            ''' TableName is assigned before InitClass, so the columns are created on a table that
            ''' already has its final name. BeginInit and EndInit bracket the column setup so that
            ''' it is applied as one initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_CYSATIX_DailyPosition"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without copying its columns or
            ''' rows. table.DataSet must not be Nothing, because each comparison reads the dataset's
            ''' value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its dataset. When they match, this table is left to take those
                ' settings from whatever dataset it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string names. Two culture objects with the
                ' same name, such as two instances for en-US, count as equal, and no copy is made.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since they are
                ' table-level settings.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the table, including its columns, from the serialized
            ''' data. InitVars then reattaches the column fields to those restored columns, so the
            ''' Column properties do not return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Like every Column property below, this returns the cached field without a name
            ''' lookup. It returns Nothing on a table whose InitClass or InitVars has not yet run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ISINColumn() As DataColumn
                Get
                    Return Me.columnISIN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property POS_CUR_PARColumn() As DataColumn
                Get
                    Return Me.columnPOS_CUR_PAR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property POS_DATEColumn() As DataColumn
                Get
                    Return Me.columnPOS_DATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property POS_FACEColumn() As DataColumn
                Get
                    Return Me.columnPOS_FACE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SEDOLColumn() As DataColumn
                Get
                    Return Me.columnSEDOL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PORTFOLIOColumn() As DataColumn
                Get
                    Return Me.columnPORTFOLIO
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BOOK_FX_RATEColumn() As DataColumn
                Get
                    Return Me.columnBOOK_FX_RATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CUSIPColumn() As DataColumn
                Get
                    Return Me.columnCUSIP
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CLIENT_IDColumn() As DataColumn
                Get
                    Return Me.columnCLIENT_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BOOK_DATEColumn() As DataColumn
                Get
                    Return Me.columnBOOK_DATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BOOK_PRICEColumn() As DataColumn
                Get
                    Return Me.columnBOOK_PRICE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BOOK_YIELDColumn() As DataColumn
                Get
                    Return Me.columnBOOK_YIELD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BOOK_TYPEColumn() As DataColumn
                Get
                    Return Me.columnBOOK_TYPE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BOOK_VALUEColumn() As DataColumn
                Get
                    Return Me.columnBOOK_VALUE
                End Get
            End Property
            
            ''' <summary>
            ''' The numbered BOOK properties expose the repeated groups in the same way. The suffix
            ''' picks the group, so BOOK_PRICE_2Column is the price column of the second group.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BOOK_TYPE_2Column() As DataColumn
                Get
                    Return Me.columnBOOK_TYPE_2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BOOK_DATE_2Column() As DataColumn
                Get
                    Return Me.columnBOOK_DATE_2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BOOK_YIELD_2Column() As DataColumn
                Get
                    Return Me.columnBOOK_YIELD_2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BOOK_PRICE_2Column() As DataColumn
                Get
                    Return Me.columnBOOK_PRICE_2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BOOK_VALUE_2Column() As DataColumn
                Get
                    Return Me.columnBOOK_VALUE_2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BOOK_TYPE_3Column() As DataColumn
                Get
                    Return Me.columnBOOK_TYPE_3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BOOK_DATE_3Column() As DataColumn
                Get
                    Return Me.columnBOOK_DATE_3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BOOK_YIELD_3Column() As DataColumn
                Get
                    Return Me.columnBOOK_YIELD_3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BOOK_PRICE_3Column() As DataColumn
                Get
                    Return Me.columnBOOK_PRICE_3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BOOK_VALUE_3Column() As DataColumn
                Get
                    Return Me.columnBOOK_VALUE_3
                End Get
            End Property
            
            ''' <summary>
            ''' These typed events mirror the base DataTable row events and receive the row already
            ''' cast to sp_CYSATIX_DailyPositionRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_CYSATIX_DailyPositionRowChanging As sp_CYSATIX_DailyPositionRowChangeEventHandler
            
            ''' <summary>
            ''' This is raised after a row change is applied. Handlers can read the row's new
            ''' current values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_CYSATIX_DailyPositionRowChanged As sp_CYSATIX_DailyPositionRowChangeEventHandler
            
            ''' <summary>
            ''' This is raised before a row is deleted, while the row's current values can still be
            ''' read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_CYSATIX_DailyPositionRowDeleting As sp_CYSATIX_DailyPositionRowChangeEventHandler
            
            ''' <summary>
            ''' This is raised after deletion, when the row is already marked Deleted and only its
            ''' original values are readable.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_CYSATIX_DailyPositionRowDeleted As sp_CYSATIX_DailyPositionRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
