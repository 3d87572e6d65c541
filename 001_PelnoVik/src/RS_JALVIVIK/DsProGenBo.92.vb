' Defines two strongly typed DataTable classes nested in the DsProGenBo DataSet, each holding one
' field per column plus typed row creation and row events. For the first table, InitClass builds
' the columns and their length, read-only and null rules, and InitVars re-binds the same fields to
' columns that already exist. Base DataTable row notifications are passed on as typed events, and
' GetTypedTableSchema gives XML serialization a schema that adds the DataSet schema to the
' caller's set only once. For the second table, each constructor path fills the cached column
' fields that its column properties later return.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class sp_BBG_ZALRORENTranCshDataTable
            Inherits System.Data.TypedTableBase(Of sp_BBG_ZALRORENTranCshRow)
            
            ''' <summary>
            ''' Points each cached column field at the column with the same name already in Columns,
            ''' for cases where the columns exist before the fields are set. The name lookup on
            ''' DataColumnCollection returns Nothing rather than throwing when a name is absent, so
            ''' a name that differs from InitClass leaves its field Nothing and only fails later,
            ''' when the field is used. Every name here must therefore match InitClass exactly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
            ''' Builds the whole column schema in two passes: first every column is created and
            ''' added, then read-only, length and null rules are applied. The Add order sets each
            ''' column's ordinal, so OPERATION_TYPE is column 0 and Trade_Flat is the last.
            ''' Positional access and any column-by-index mapping depend on that order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is created with no expression (Nothing) and MappingType.Element, so
                ' its value is stored per row and written to XML as a child element rather than an
                ' attribute.
                Me.columnOPERATION_TYPE = New System.Data.DataColumn("OPERATION_TYPE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOPERATION_TYPE)
                Me.columnPP_NUMBER = New System.Data.DataColumn("PP_NUMBER", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPP_NUMBER)
                Me.columnTICKER = New System.Data.DataColumn("TICKER", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTICKER)
                Me.columnPROGRAM_TYPE = New System.Data.DataColumn("PROGRAM_TYPE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROGRAM_TYPE)
                ' COUPON is the only Double column, and SERIES below is the only Long.
                ' SETTLE_TYPE, CALC_TYPE, DAY_TYPE, PAR_AMOUNT and Price are Integer, and Quantity
                ' is Decimal. Values assigned to a column are converted to its DataType, and a
                ' value that cannot convert raises an exception.
                Me.columnCOUPON = New System.Data.DataColumn("COUPON", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCOUPON)
                ' MATURITY_DATE, ISSUE_DATE and FIRST_SETTLE_DATE are typed as Date, while
                ' FIRST_COUPON_DATE and ANNOUNCE_DATE are declared as String. Code reading those
                ' last two gets text, not a Date.
                Me.columnMATURITY_DATE = New System.Data.DataColumn("MATURITY_DATE", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMATURITY_DATE)
                Me.columnCURRENCY = New System.Data.DataColumn("CURRENCY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCURRENCY)
                Me.columnSERIES = New System.Data.DataColumn("SERIES", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSERIES)
                Me.columnPERM_RULE = New System.Data.DataColumn("PERM_RULE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPERM_RULE)
                Me.columnCOUPON_FREQUENCY = New System.Data.DataColumn("COUPON_FREQUENCY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCOUPON_FREQUENCY)
                Me.columnFIRST_COUPON_DATE = New System.Data.DataColumn("FIRST_COUPON_DATE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFIRST_COUPON_DATE)
                Me.columnDELIVERY_TYPE = New System.Data.DataColumn("DELIVERY_TYPE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDELIVERY_TYPE)
                Me.columnUSER_DEFINED_ID = New System.Data.DataColumn("USER_DEFINED_ID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUSER_DEFINED_ID)
                Me.columnSETTLE_TYPE = New System.Data.DataColumn("SETTLE_TYPE", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSETTLE_TYPE)
                Me.columnCALC_TYPE = New System.Data.DataColumn("CALC_TYPE", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCALC_TYPE)
                Me.columnDAY_TYPE = New System.Data.DataColumn("DAY_TYPE", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDAY_TYPE)
                Me.columnANNOUNCE_DATE = New System.Data.DataColumn("ANNOUNCE_DATE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnANNOUNCE_DATE)
                Me.columnPAR_AMOUNT = New System.Data.DataColumn("PAR_AMOUNT", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPAR_AMOUNT)
                Me.columnISSUE_DATE = New System.Data.DataColumn("ISSUE_DATE", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISSUE_DATE)
                Me.columnMIN_PIECE = New System.Data.DataColumn("MIN_PIECE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMIN_PIECE)
                Me.columnFIRST_SETTLE_DATE = New System.Data.DataColumn("FIRST_SETTLE_DATE", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFIRST_SETTLE_DATE)
                Me.columnMIN_INCREMENT = New System.Data.DataColumn("MIN_INCREMENT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMIN_INCREMENT)
                Me.columnISSUE_AMOUNT = New System.Data.DataColumn("ISSUE_AMOUNT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISSUE_AMOUNT)
                Me.columnISSUE_PRICE = New System.Data.DataColumn("ISSUE_PRICE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISSUE_PRICE)
                Me.columnSecurity = New System.Data.DataColumn("Security", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecurity)
                Me.columnSide = New System.Data.DataColumn("Side", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSide)
                Me.columnQuantity = New System.Data.DataColumn("Quantity", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnQuantity)
                Me.columnAccount = New System.Data.DataColumn("Account", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccount)
                Me.columnBroker = New System.Data.DataColumn("Broker", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBroker)
                Me.columnPrice = New System.Data.DataColumn("Price", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                Me.columnTrade_Flat = New System.Data.DataColumn("Trade_Flat", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrade_Flat)
                ' The rules are set only after every column exists. A ReadOnly column rejects
                ' assignment with ReadOnlyException once its row belongs to the table. Exactly
                ' five columns stay writable: TICKER, MATURITY_DATE, ISSUE_DATE, FIRST_SETTLE_DATE
                ' and Quantity.
                Me.columnOPERATION_TYPE.ReadOnly = true
                ' MaxLength on a String column rejects longer values with an exception. With a
                ' limit of 3, a value such as "ABC" is stored, but "ABCD" is refused instead of
                ' being cut short.
                Me.columnOPERATION_TYPE.MaxLength = 3
                Me.columnPP_NUMBER.ReadOnly = true
                ' PP_NUMBER allows one character. Many of the string columns below share this
                ' limit, so any of them accepts "Y" and rejects "YES".
                Me.columnPP_NUMBER.MaxLength = 1
                ' TICKER is the only String column that stays writable, and its limit is 50
                ' characters.
                Me.columnTICKER.MaxLength = 50
                Me.columnPROGRAM_TYPE.ReadOnly = true
                Me.columnPROGRAM_TYPE.MaxLength = 3
                Me.columnCOUPON.ReadOnly = true
                ' AllowDBNull false applies to MATURITY_DATE, ISSUE_DATE, FIRST_SETTLE_DATE and
                ' Quantity. A row holding DBNull in any of these is refused with
                ' NoNullAllowedException when it is added or its edit ends. These are also the
                ' only writable columns apart from TICKER.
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
                Me.columnQuantity.AllowDBNull = false
                Me.columnAccount.ReadOnly = true
                ' Account allows up to 50 characters, the same as TICKER, while Broker below
                ' allows 7. Longer values are refused, not cut short.
                Me.columnAccount.MaxLength = 50
                Me.columnBroker.ReadOnly = true
                Me.columnBroker.MaxLength = 7
                Me.columnPrice.ReadOnly = true
                Me.columnTrade_Flat.ReadOnly = true
                Me.columnTrade_Flat.MaxLength = 1
            End Sub
            
            ''' <summary>
            ''' Returns a new row that already has this table's columns and default values but is
            ''' not yet in Rows. Rules such as AllowDBNull are checked when the row is added, not
            ''' here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_BBG_ZALRORENTranCshRow() As sp_BBG_ZALRORENTranCshRow
                ' NewRow creates its row through NewRowFromBuilder, so this cast always gets a
                ' sp_BBG_ZALRORENTranCshRow. The row stays detached until it is added to Rows.
                Return CType(Me.NewRow,sp_BBG_ZALRORENTranCshRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it builds a row, so every row in this table,
            ''' whether made by NewRow or by loading data, is a sp_BBG_ZALRORENTranCshRow. The casts
            ''' in the row-event overrides below depend on this.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New sp_BBG_ZALRORENTranCshRow(builder)
            End Function
            
            ''' <summary>
            ''' Gives the base class the row type to use when it builds row arrays. It must name the
            ''' same class that NewRowFromBuilder creates, or the typed arrays and the rows put in
            ''' them will not match.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_BBG_ZALRORENTranCshRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so plain RowChanged subscribers are notified before the
            ''' typed event. The event field is Nothing when nobody has subscribed, and the check
            ''' skips building the event arguments in that case. The row passed on has the same
            ''' action value as the base arguments.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_BBG_ZALRORENTranCshRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_BBG_ZALRORENTranCshRowChanged(Me, New sp_BBG_ZALRORENTranCshRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranCshRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed. As with the base RowChanging event, an
            ''' exception thrown by a handler stops the change, which lets a subscriber veto edits
            ''' to a row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_BBG_ZALRORENTranCshRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_BBG_ZALRORENTranCshRowChanging(Me, New sp_BBG_ZALRORENTranCshRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranCshRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this runs, the row is in the Deleted state, so handlers that read its
            ''' current column values get DeletedRowInaccessibleException. Only the Original version
            ''' of its values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_BBG_ZALRORENTranCshRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_BBG_ZALRORENTranCshRowDeleted(Me, New sp_BBG_ZALRORENTranCshRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranCshRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised while the row still holds its values, so this is the point where a subscriber
            ''' can read what is about to be deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_BBG_ZALRORENTranCshRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_BBG_ZALRORENTranCshRowDeleting(Me, New sp_BBG_ZALRORENTranCshRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranCshRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and at once accepts that change, so it leaves the table
            ''' without a Deleted state. A later adapter update therefore sends no delete for it.
            ''' Use the row's Delete method when the removal must reach the database.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_BBG_ZALRORENTranCshRow(ByVal row As sp_BBG_ZALRORENTranCshRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by the XmlSchemaProvider attribute used on this table's classes, so XML
            ''' serialization calls it to describe the table. It returns a complex type made of a
            ''' wildcard sequence and two fixed attributes, and as a side effect it makes sure the
            ''' DataSet schema is in the caller's schema set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo is built only to read its Namespace and its serializable
                ' schema. None of its data is used.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard allows any number of elements, from zero upward, in the XML
                ' Schema namespace. Lax processing validates them only where a matching
                ' declaration is known, which lets an inline schema appear before the data.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace.
                ' MaxOccurs is left at its default of one, so the data is carried as a single
                ' diffgram block.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attribute values pin the serialized form to this DataSet's namespace and
                ' to the table type name below, so a reader can match the XML to this exact table
                ' class.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_BBG_ZALRORENTranCshDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Adding is skipped only when the set already holds a schema for the same target
                ' namespace whose serialized bytes are identical. Schemas in that namespace that
                ' differ in any way do not stop the add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1. Each candidate schema is
                        ' then written into s2 so the two can be compared byte for byte.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clears s2 before each candidate so that bytes left from the previous
                            ' schema cannot pad the length or the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot match, so the byte loop runs
                            ' only when the lengths are equal. For example, a 900-byte candidate
                            ' against a 950-byte s1 is skipped at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per pass, and the loop stops at
                                ' the end of s1 or at the first differing byte. If two 120-byte
                                ' streams differ at byte 50, s1 stops at position 50, not 120, and
                                ' the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The method
                                ' returns without adding, which keeps an identical schema from
                                ' being added twice.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return after a match.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the set had no schema for the target namespace, or when none of its
                ' schemas in that namespace matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_CYSATIX_DailyPositionDataTable
            Inherits System.Data.TypedTableBase(Of sp_CYSATIX_DailyPositionRow)
            
            ''' <summary>
            ''' Sets the table name first, then builds the columns inside BeginInit and EndInit.
            ''' This groups the column setup as a single initialization that the base class finishes
            ''' in EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_CYSATIX_DailyPosition"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table without creating any columns in this
            ''' constructor. CaseSensitive, Locale and Namespace are copied only when they differ
            ''' from the owning DataSet, so a table that matches its DataSet keeps inheriting those
            ''' values. The comparisons read table.DataSet, so the source table must belong to a
            ''' DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their names, so two different CultureInfo objects for
                ' the same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without any comparison, so they always
                ' match the source table.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the table, columns included, from the serialized data.
            ''' Only InitVars is called, to re-bind the fields. Calling InitClass here would try to
            ''' add columns whose names already exist, and DataColumnCollection rejects duplicate
            ''' names.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns its cached field and does no lookup. The fields are set
            ''' by InitClass on the public constructor path and by InitVars on the deserialization
            ''' path; until one of these runs, a property returns Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINColumn() As System.Data.DataColumn
                Get
                    Return Me.columnISIN
                End Get
            End Property
            
            ''' <summary>
            ''' POS_CUR_PAR, POS_DATE and POS_FACE share the POS_ prefix. Like every accessor here,
            ''' each returns the same DataColumn object for the life of the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property POS_CUR_PARColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPOS_CUR_PAR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property POS_DATEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPOS_DATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property POS_FACEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPOS_FACE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SEDOLColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSEDOL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PORTFOLIOColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPORTFOLIO
                End Get
            End Property
            
            ''' <summary>
            ''' The BOOK_ accessors come in three groups: names without a suffix, names ending in _2
            ''' and names ending in _3. Each group has TYPE, DATE, YIELD, PRICE and VALUE, and each
            ''' name maps to its own field.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_FX_RATEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBOOK_FX_RATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CUSIPColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCUSIP
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CLIENT_IDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCLIENT_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_DATEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBOOK_DATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_PRICEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBOOK_PRICE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_YIELDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBOOK_YIELD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_TYPEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBOOK_TYPE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_VALUEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBOOK_VALUE
                End Get
            End Property
            
            ''' <summary>
            ''' This is the first of the _2 accessors. Like its unsuffixed counterpart, it reads
            ''' only its own cached field.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_TYPE_2Column() As System.Data.DataColumn
                Get
                    Return Me.columnBOOK_TYPE_2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_DATE_2Column() As System.Data.DataColumn
                Get
                    Return Me.columnBOOK_DATE_2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_YIELD_2Column() As System.Data.DataColumn
                Get
                    Return Me.columnBOOK_YIELD_2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_PRICE_2Column() As System.Data.DataColumn
                Get
                    Return Me.columnBOOK_PRICE_2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_VALUE_2Column() As System.Data.DataColumn
                Get
                    Return Me.columnBOOK_VALUE_2
                End Get
            End Property
            
            ''' <summary>
            ''' This is the first of the _3 accessors, matching the _2 group one for one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_TYPE_3Column() As System.Data.DataColumn
                Get
                    Return Me.columnBOOK_TYPE_3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_DATE_3Column() As System.Data.DataColumn
                Get
                    Return Me.columnBOOK_DATE_3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_YIELD_3Column() As System.Data.DataColumn
                Get
                    Return Me.columnBOOK_YIELD_3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_PRICE_3Column() As System.Data.DataColumn
                Get
                    Return Me.columnBOOK_PRICE_3
                End Get
            End Property
            
            ''' <summary>
            ''' This is the last column accessor. Together the properties expose every cached column
            ''' field for use in filters, expressions or column mapping by object rather than by
            ''' name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_VALUE_3Column() As System.Data.DataColumn
                Get
                    Return Me.columnBOOK_VALUE_3
                End Get
            End Property
            
            ''' <summary>
            ''' The typed row events receive the row already cast to sp_CYSATIX_DailyPositionRow, so
            ''' handlers need no cast of their own.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CYSATIX_DailyPositionRowChanging As sp_CYSATIX_DailyPositionRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row change has been committed, so handlers see the new values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CYSATIX_DailyPositionRowChanged As sp_CYSATIX_DailyPositionRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row is deleted, while its current values can still be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CYSATIX_DailyPositionRowDeleting As sp_CYSATIX_DailyPositionRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row is marked deleted. At that point only its Original values can be
            ''' read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CYSATIX_DailyPositionRowDeleted As sp_CYSATIX_DailyPositionRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
