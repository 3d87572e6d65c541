' Holds part of a typed DataSet: two strongly typed tables whose columns are DataColumn objects
' kept in private fields. For the first table, InitClass builds every column with its type and
' limits, and InitVars only looks the same columns up by name so the fields can be rebound when
' the base table already holds them. Row creation, typed row events and XML schema export for that
' table all pass through overrides of the base DataTable. The second table can be built new, as a
' copy of another table's settings, or from serialized data, and read-only properties hand its
' column objects to callers.
Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_BBG_ZALRORENTranCshDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_BBG_ZALRORENTranCshRow)
            
            ''' <summary>
            ''' Rebinds every column field to the column object already in the base Columns
            ''' collection, for cases where the base table holds the columns without InitClass
            ''' having run, such as after deserialization. It creates nothing and changes no column
            ''' settings, so it only works once the columns exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup uses the exact name given in InitClass, so the order of these lines
                ' does not matter. The collection indexer returns Nothing for an unknown name, so
                ' renaming a column in one method but not the other leaves its field Nothing, and
                ' the failure shows up later, not here.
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
            ''' Creates the 31 columns, adds each one to the base collection, then applies their
            ''' constraints. The order of the Add calls sets each column's ordinal, so Columns(0) is
            ''' OPERATION_TYPE and Columns(30) is Trade_Flat, and anything that reads by ordinal
            ''' sees this order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element writes each value as a child element rather than an
                ' attribute when the table is serialized to XML. The Nothing argument leaves the
                ' column without an expression, so it holds stored values only.
                Me.columnOPERATION_TYPE = New Global.System.Data.DataColumn("OPERATION_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOPERATION_TYPE)
                Me.columnPP_NUMBER = New Global.System.Data.DataColumn("PP_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPP_NUMBER)
                Me.columnTICKER = New Global.System.Data.DataColumn("TICKER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTICKER)
                Me.columnPROGRAM_TYPE = New Global.System.Data.DataColumn("PROGRAM_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROGRAM_TYPE)
                ' Values are kept as the column's DataType, so code that reads this table must
                ' expect Double for COUPON, Long for SERIES and Integer for the SETTLE_TYPE,
                ' CALC_TYPE and DAY_TYPE codes, not strings.
                Me.columnCOUPON = New Global.System.Data.DataColumn("COUPON", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCOUPON)
                Me.columnMATURITY_DATE = New Global.System.Data.DataColumn("MATURITY_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMATURITY_DATE)
                Me.columnCURRENCY = New Global.System.Data.DataColumn("CURRENCY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCURRENCY)
                Me.columnSERIES = New Global.System.Data.DataColumn("SERIES", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSERIES)
                Me.columnPERM_RULE = New Global.System.Data.DataColumn("PERM_RULE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPERM_RULE)
                Me.columnCOUPON_FREQUENCY = New Global.System.Data.DataColumn("COUPON_FREQUENCY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCOUPON_FREQUENCY)
                ' FIRST_COUPON_DATE is a String column, unlike MATURITY_DATE and ISSUE_DATE, which
                ' are Date, so the table neither parses nor checks date values placed here.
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
                ' Being Integer, PAR_AMOUNT cannot hold a value above 2,147,483,647.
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
                ' Quantity is the only Decimal column here, and it is one of the four columns
                ' marked below as not accepting DBNull.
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
                ' Constraints are set only after all columns are added. ReadOnly stops a value
                ' from being changed once the row is in the table, and MaxLength makes the table
                ' reject a longer string with an ArgumentException, so OPERATION_TYPE takes a
                ' three-character value but a four-character one fails.
                Me.columnOPERATION_TYPE.ReadOnly = true
                Me.columnOPERATION_TYPE.MaxLength = 3
                Me.columnPP_NUMBER.ReadOnly = true
                Me.columnPP_NUMBER.MaxLength = 1
                ' TICKER gets a length limit of 50 but no ReadOnly flag, so callers can still edit
                ' it on rows already in the table, unlike most other string columns here.
                Me.columnTICKER.MaxLength = 50
                Me.columnPROGRAM_TYPE.ReadOnly = true
                Me.columnPROGRAM_TYPE.MaxLength = 3
                Me.columnCOUPON.ReadOnly = true
                ' MATURITY_DATE is editable but required. A row from the typed NewRow method
                ' starts with DBNull here, so the caller must assign a date before adding the row,
                ' or Rows.Add throws NoNullAllowedException. ISSUE_DATE, FIRST_SETTLE_DATE and
                ' Quantity follow the same rule.
                Me.columnMATURITY_DATE.AllowDBNull = false
                Me.columnCURRENCY.ReadOnly = true
                Me.columnCURRENCY.MaxLength = 3
                Me.columnSERIES.ReadOnly = true
                Me.columnPERM_RULE.ReadOnly = true
                Me.columnPERM_RULE.MaxLength = 4
                Me.columnCOUPON_FREQUENCY.ReadOnly = true
                Me.columnCOUPON_FREQUENCY.MaxLength = 1
                Me.columnFIRST_COUPON_DATE.ReadOnly = true
                ' With a MaxLength of 1, this column and the other one-character columns below
                ' accept single characters only, and a two-character value such as "AB" is
                ' rejected.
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
                ' Among the trade fields from Security to Trade_Flat, Quantity is the one
                ' required, editable column, and every other column in that group is read-only.
                Me.columnQuantity.AllowDBNull = false
                Me.columnAccount.ReadOnly = true
                Me.columnAccount.MaxLength = 50
                Me.columnBroker.ReadOnly = true
                ' Broker accepts up to seven characters: a seven-letter code is stored, while an
                ' eight-letter one throws.
                Me.columnBroker.MaxLength = 7
                Me.columnPrice.ReadOnly = true
                Me.columnTrade_Flat.ReadOnly = true
                Me.columnTrade_Flat.MaxLength = 1
            End Sub
            
            ''' <summary>
            ''' Creates a detached row with this table's schema. It is not in Rows until passed to
            ''' Rows.Add, and any value left unset stays DBNull, which the four required columns do
            ''' not allow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_BBG_ZALRORENTranCshRow() As sp_BBG_ZALRORENTranCshRow
                ' The cast holds because NewRowFromBuilder always creates sp_BBG_ZALRORENTranCshRow
                ' instances for this table.
                Return CType(Me.NewRow,sp_BBG_ZALRORENTranCshRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this for every new row, including rows made while data is
            ''' loaded, so each row of this table is the typed class. That is what lets the event
            ''' overrides below cast e.Row without failing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_BBG_ZALRORENTranCshRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds. It names the same class that
            ''' NewRowFromBuilder returns, and the two have to stay in step for the typed casts to
            ''' hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_BBG_ZALRORENTranCshRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so the untyped RowChanged event fires before the typed
            ''' one. The typed event is raised only when it has subscribers, which avoids building a
            ''' typed event-args object when nobody listens.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_BBG_ZALRORENTranCshRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_BBG_ZALRORENTranCshRowChanged(Me, New sp_BBG_ZALRORENTranCshRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranCshRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for the stage before a change is applied. An exception thrown by a
            ''' typed handler here propagates back to the code that was changing the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_BBG_ZALRORENTranCshRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_BBG_ZALRORENTranCshRowChanging(Me, New sp_BBG_ZALRORENTranCshRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranCshRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is deleted. The row passed on is in the Deleted state, so
            ''' handlers that read its current values get a DeletedRowInaccessibleException and need
            ''' the Original version instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_BBG_ZALRORENTranCshRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_BBG_ZALRORENTranCshRowDeleted(Me, New sp_BBG_ZALRORENTranCshRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranCshRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, while the row's values can still be read normally.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_BBG_ZALRORENTranCshRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_BBG_ZALRORENTranCshRowDeleting(Me, New sp_BBG_ZALRORENTranCshRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranCshRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely rather than marking it
            ''' Deleted, so no pending delete remains for a later update. row.Delete is the call
            ''' that keeps the deletion tracked.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_BBG_ZALRORENTranCshRow(ByVal row As sp_BBG_ZALRORENTranCshRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table as a wrapper and makes sure the
            ''' whole dataset's schema is present in xs once. The wrapper holds any number of
            ''' elements from the XML Schema namespace, then one diffgram element, plus two fixed
            ''' attributes that give the dataset namespace and the table class name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo is created only to read its Namespace and its serializable
                ' schema, and it holds no data.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes this element optional and
                ' unbounded, so an inline schema may be absent or repeated.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element is required: MinOccurs is 1, and MaxOccurs keeps its
                ' default of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_BBG_ZALRORENTranCshDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' If xs already holds a schema for the same target namespace that is identical
                ' byte for byte, the method returns without adding. Repeated calls for several
                ' tables of the same dataset therefore add its schema only once.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1. Each candidate with the same
                        ' target namespace is written into s2, which is reused after SetLength(0)
                        ' truncates it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first as a cheap filter, and only candidates of
                            ' equal length are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together, and the loop stops at the end of
                                ' s1 or at the first differing byte. For two 500-byte schemas that
                                ' first differ at byte index 40, it exits with Position 41, which
                                ' is not Length, so the candidate is skipped; a full match ends at
                                ' Position 500 and returns type.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both memory streams are closed whether the method returns early on a
                        ' match, finishes the loop, or throws while writing a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or none matched byte for byte.
                ' The dataset schema is added, and the same wrapper type is returned in both
                ' paths.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_CYSATIX_DailyPositionDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_CYSATIX_DailyPositionRow)
            
            ''' <summary>
            ''' Column fields are filled by InitClass when the table is built new, or by InitVars
            ''' after deserialization. Until one of those runs, each field stays Nothing, and the
            ''' Column properties below return it unchanged.
            ''' </summary>
            Private columnISIN As Global.System.Data.DataColumn
            
            Private columnPOS_CUR_PAR As Global.System.Data.DataColumn
            
            Private columnPOS_DATE As Global.System.Data.DataColumn
            
            Private columnPOS_FACE As Global.System.Data.DataColumn
            
            Private columnSEDOL As Global.System.Data.DataColumn
            
            Private columnPORTFOLIO As Global.System.Data.DataColumn
            
            Private columnBOOK_FX_RATE As Global.System.Data.DataColumn
            
            Private columnCUSIP As Global.System.Data.DataColumn
            
            Private columnCLIENT_ID As Global.System.Data.DataColumn
            
            Private columnBOOK_DATE As Global.System.Data.DataColumn
            
            Private columnBOOK_PRICE As Global.System.Data.DataColumn
            
            Private columnBOOK_YIELD As Global.System.Data.DataColumn
            
            Private columnBOOK_TYPE As Global.System.Data.DataColumn
            
            Private columnBOOK_VALUE As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The book fields repeat in numbered sets _2, _3 and _4, each with the same five
            ''' members (type, date, yield, price, value), next to the unnumbered first set.
            ''' </summary>
            Private columnBOOK_TYPE_2 As Global.System.Data.DataColumn
            
            Private columnBOOK_DATE_2 As Global.System.Data.DataColumn
            
            Private columnBOOK_YIELD_2 As Global.System.Data.DataColumn
            
            Private columnBOOK_PRICE_2 As Global.System.Data.DataColumn
            
            Private columnBOOK_VALUE_2 As Global.System.Data.DataColumn
            
            Private columnBOOK_TYPE_3 As Global.System.Data.DataColumn
            
            Private columnBOOK_DATE_3 As Global.System.Data.DataColumn
            
            Private columnBOOK_YIELD_3 As Global.System.Data.DataColumn
            
            Private columnBOOK_PRICE_3 As Global.System.Data.DataColumn
            
            Private columnBOOK_VALUE_3 As Global.System.Data.DataColumn
            
            Private columnBOOK_TYPE_4 As Global.System.Data.DataColumn
            
            Private columnBOOK_DATE_4 As Global.System.Data.DataColumn
            
            Private columnBOOK_YIELD_4 As Global.System.Data.DataColumn
            
            Private columnBOOK_PRICE_4 As Global.System.Data.DataColumn
            
            Private columnBOOK_VALUE_4 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds a standalone table: the name is set first, then InitClass runs between
            ''' BeginInit and EndInit, so the column setup is handled as one initialization step
            ''' that the table completes at EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' This is the name under which a containing DataSet's Tables collection finds the
                ' table, and the element name used in its XML.
                Me.TableName = "sp_CYSATIX_DailyPosition"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but none of its columns or rows.
            ''' CaseSensitive, Locale and Namespace are copied only where the source differs from
            ''' its own DataSet; otherwise this table takes them from the DataSet it joins.
            ''' table.DataSet is dereferenced, so a source table outside any DataSet throws
            ''' NullReferenceException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name, so two separate CultureInfo objects both named
                ' "en-GB" count as equal and Locale is left untouched.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without any comparison.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base class restores the table, including its columns, from info, and InitVars
            ''' then points the private fields at those restored columns. InitClass is not called
            ''' here, because adding the same column names again would throw DuplicateNameException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns its field as it stands, with no lookup, so it reflects
            ''' whichever column object InitClass or InitVars last stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnISIN
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property POS_CUR_PARColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPOS_CUR_PAR
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property POS_DATEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPOS_DATE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property POS_FACEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPOS_FACE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SEDOLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSEDOL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PORTFOLIOColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPORTFOLIO
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_FX_RATEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_FX_RATE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CUSIPColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCUSIP
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CLIENT_IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCLIENT_ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_DATEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_DATE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_PRICEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_PRICE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_YIELDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_YIELD
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_TYPEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_TYPE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_VALUEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_VALUE
                End Get
            End Property
            
            ''' <summary>
            ''' The numbered sets expose their columns through properties of the same shape as the
            ''' first set, one per field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_TYPE_2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_TYPE_2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_DATE_2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_DATE_2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_YIELD_2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_YIELD_2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_PRICE_2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_PRICE_2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_VALUE_2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_VALUE_2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_TYPE_3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_TYPE_3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_DATE_3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_DATE_3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_YIELD_3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_YIELD_3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_PRICE_3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_PRICE_3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BOOK_VALUE_3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBOOK_VALUE_3
                End Get
            End Property
            
            ''' <summary>
            ''' All four row events share one handler type, so a single method with that signature
            ''' can subscribe to any of them.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CYSATIX_DailyPositionRowChanging As sp_CYSATIX_DailyPositionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CYSATIX_DailyPositionRowChanged As sp_CYSATIX_DailyPositionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CYSATIX_DailyPositionRowDeleting As sp_CYSATIX_DailyPositionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_CYSATIX_DailyPositionRowDeleted As sp_CYSATIX_DailyPositionRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
