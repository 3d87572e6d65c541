Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports System.ServiceModel


Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_BBG_ZALRORENTranCshDataTable
        Inherits TypedTableBase(Of sp_BBG_ZALRORENTranCshRow)
        
        ''' <summary>
        ''' Rebinds each column field to a column already in the collection, looked up by name. This
        ''' runs when the columns were restored rather than built by InitClass, as in the
        ''' deserialization constructor of the daily position table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each name must match the one given in InitClass exactly. If a name does not match,
            ' the collection returns Nothing, and the field fails only when it is first used.
            Me.columnOPERATION_TYPE = MyBase.Columns("OPERATION_TYPE")
            ' Each lookup uses only the name, not the position, so these assignments need not
            ' follow the order in which InitClass adds the columns. This method reapplies none of
            ' the ReadOnly, MaxLength or AllowDBNull settings from InitClass, and the columns keep
            ' whatever settings they already carry.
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
            ' The last seven names, from Security to Trade_Flat, are in mixed case. Each string
            ' must stay identical to the one InitClass uses for the same column.
            Me.columnSecurity = MyBase.Columns("Security")
            Me.columnSide = MyBase.Columns("Side")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnAccount = MyBase.Columns("Account")
            Me.columnBroker = MyBase.Columns("Broker")
            Me.columnPrice = MyBase.Columns("Price")
            ' Trade_Flat is the last of the 31 columns. A column added to InitClass also needs a
            ' matching lookup here, or its field is left unassigned whenever InitVars runs instead
            ' of InitClass.
            Me.columnTrade_Flat = MyBase.Columns("Trade_Flat")
        End Sub
        
        ''' <summary>
        ''' Builds the table's 31 columns, adds them to the Columns collection, and only then sets
        ''' ReadOnly, MaxLength and AllowDBNull on them. The daily position table below shows the
        ''' pattern: a new table runs InitClass between BeginInit and EndInit, and a deserialized
        ''' one runs InitVars instead. The two methods must therefore name the same columns and
        ''' assign the same fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is mapped as an XML element, so the rows serialize as child elements,
            ' not as attributes.
            Me.columnOPERATION_TYPE = New DataColumn("OPERATION_TYPE", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Each Add call fixes the column's ordinal, so OPERATION_TYPE becomes column 0 and
            ' Trade_Flat becomes column 30. Code that reads row values by index depends on this
            ' order.
            MyBase.Columns.Add(Me.columnOPERATION_TYPE)
            Me.columnPP_NUMBER = New DataColumn("PP_NUMBER", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP_NUMBER)
            Me.columnTICKER = New DataColumn("TICKER", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTICKER)
            Me.columnPROGRAM_TYPE = New DataColumn("PROGRAM_TYPE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROGRAM_TYPE)
            ' The type argument sets each column's storage type. A value assigned to COUPON is
            ' converted to Double, and a value that cannot be converted raises an exception
            ' instead of being stored.
            Me.columnCOUPON = New DataColumn("COUPON", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUPON)
            ' Only MATURITY_DATE, ISSUE_DATE and FIRST_SETTLE_DATE are stored as Date.
            ' FIRST_COUPON_DATE and ANNOUNCE_DATE are string columns, so their values are never
            ' parsed as dates.
            Me.columnMATURITY_DATE = New DataColumn("MATURITY_DATE", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMATURITY_DATE)
            Me.columnCURRENCY = New DataColumn("CURRENCY", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURRENCY)
            ' SERIES is the only column stored as Long. The other whole-number columns below use
            ' Integer.
            Me.columnSERIES = New DataColumn("SERIES", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERIES)
            Me.columnPERM_RULE = New DataColumn("PERM_RULE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERM_RULE)
            Me.columnCOUPON_FREQUENCY = New DataColumn("COUPON_FREQUENCY", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUPON_FREQUENCY)
            Me.columnFIRST_COUPON_DATE = New DataColumn("FIRST_COUPON_DATE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRST_COUPON_DATE)
            Me.columnDELIVERY_TYPE = New DataColumn("DELIVERY_TYPE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELIVERY_TYPE)
            Me.columnUSER_DEFINED_ID = New DataColumn("USER_DEFINED_ID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSER_DEFINED_ID)
            ' SETTLE_TYPE, CALC_TYPE and DAY_TYPE are stored as Integer, and all three are made
            ' ReadOnly further down.
            Me.columnSETTLE_TYPE = New DataColumn("SETTLE_TYPE", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSETTLE_TYPE)
            Me.columnCALC_TYPE = New DataColumn("CALC_TYPE", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALC_TYPE)
            Me.columnDAY_TYPE = New DataColumn("DAY_TYPE", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY_TYPE)
            Me.columnANNOUNCE_DATE = New DataColumn("ANNOUNCE_DATE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnANNOUNCE_DATE)
            ' PAR_AMOUNT uses Integer storage, so it holds no value above 2,147,483,647.
            Me.columnPAR_AMOUNT = New DataColumn("PAR_AMOUNT", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAR_AMOUNT)
            Me.columnISSUE_DATE = New DataColumn("ISSUE_DATE", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISSUE_DATE)
            Me.columnMIN_PIECE = New DataColumn("MIN_PIECE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMIN_PIECE)
            Me.columnFIRST_SETTLE_DATE = New DataColumn("FIRST_SETTLE_DATE", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRST_SETTLE_DATE)
            Me.columnMIN_INCREMENT = New DataColumn("MIN_INCREMENT", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMIN_INCREMENT)
            ' ISSUE_AMOUNT and ISSUE_PRICE are string columns, not numeric ones, so the MaxLength
            ' set on them later does apply.
            Me.columnISSUE_AMOUNT = New DataColumn("ISSUE_AMOUNT", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISSUE_AMOUNT)
            Me.columnISSUE_PRICE = New DataColumn("ISSUE_PRICE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISSUE_PRICE)
            Me.columnSecurity = New DataColumn("Security", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurity)
            Me.columnSide = New DataColumn("Side", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSide)
            ' Quantity is stored as Decimal and is one of the four columns that must hold a value.
            Me.columnQuantity = New DataColumn("Quantity", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnAccount = New DataColumn("Account", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccount)
            Me.columnBroker = New DataColumn("Broker", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBroker)
            ' Price uses Integer storage, unlike Quantity, which uses Decimal.
            Me.columnPrice = New DataColumn("Price", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnTrade_Flat = New DataColumn("Trade_Flat", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrade_Flat)
            ' Constraints are applied after every column has been added. A ReadOnly column can be
            ' set when a row is first added, but changing it later raises an exception.
            Me.columnOPERATION_TYPE.ReadOnly = true
            ' MaxLength rejects longer strings when they are assigned. For example, "USD" fits a
            ' limit of 3, but "USDX" raises an exception.
            Me.columnOPERATION_TYPE.MaxLength = 3
            ' PP_NUMBER is both ReadOnly and limited to one character. A value such as "7" can go
            ' into a new row, but "12" is rejected on assignment.
            Me.columnPP_NUMBER.ReadOnly = true
            ' Many columns here have a MaxLength of 1, so any value longer than one character is
            ' rejected for them.
            Me.columnPP_NUMBER.MaxLength = 1
            ' TICKER is one of only five columns not marked ReadOnly. The others are
            ' MATURITY_DATE, ISSUE_DATE, FIRST_SETTLE_DATE and Quantity, so these five are the
            ' only ones that can change after a row has been added.
            Me.columnTICKER.MaxLength = 50
            Me.columnPROGRAM_TYPE.ReadOnly = true
            Me.columnPROGRAM_TYPE.MaxLength = 3
            ' MaxLength is set only on string columns. It has no effect on numeric and date
            ' columns such as COUPON.
            Me.columnCOUPON.ReadOnly = true
            ' MATURITY_DATE, ISSUE_DATE, FIRST_SETTLE_DATE and Quantity disallow DBNull. Adding a
            ' row with any of them unset raises an exception.
            Me.columnMATURITY_DATE.AllowDBNull = false
            Me.columnCURRENCY.ReadOnly = true
            Me.columnCURRENCY.MaxLength = 3
            ' SERIES gets ReadOnly but no length limit, as it is a Long column.
            Me.columnSERIES.ReadOnly = true
            Me.columnPERM_RULE.ReadOnly = true
            ' PERM_RULE is the only column that allows four characters. The limits used in this
            ' table are 1, 3, 4, 7 and 50.
            Me.columnPERM_RULE.MaxLength = 4
            Me.columnCOUPON_FREQUENCY.ReadOnly = true
            Me.columnCOUPON_FREQUENCY.MaxLength = 1
            Me.columnFIRST_COUPON_DATE.ReadOnly = true
            Me.columnFIRST_COUPON_DATE.MaxLength = 1
            Me.columnDELIVERY_TYPE.ReadOnly = true
            Me.columnDELIVERY_TYPE.MaxLength = 1
            Me.columnUSER_DEFINED_ID.ReadOnly = true
            Me.columnUSER_DEFINED_ID.MaxLength = 1
            ' The three Integer type columns are all fixed once the row has been added.
            Me.columnSETTLE_TYPE.ReadOnly = true
            Me.columnCALC_TYPE.ReadOnly = true
            Me.columnDAY_TYPE.ReadOnly = true
            Me.columnANNOUNCE_DATE.ReadOnly = true
            Me.columnANNOUNCE_DATE.MaxLength = 1
            ' PAR_AMOUNT is fixed after the row is added, like most numeric columns here.
            Me.columnPAR_AMOUNT.ReadOnly = true
            ' ISSUE_DATE stays writable after the row is added, but because it disallows DBNull it
            ' can never be cleared back to an empty value.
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
            ' Quantity is required but not ReadOnly, so it can be corrected on an existing row as
            ' long as the new value is not DBNull.
            Me.columnQuantity.AllowDBNull = false
            Me.columnAccount.ReadOnly = true
            ' Account and TICKER share the largest limit in the table, 50 characters.
            Me.columnAccount.MaxLength = 50
            Me.columnBroker.ReadOnly = true
            ' Broker values are limited to 7 characters, and Account and TICKER to 50.
            Me.columnBroker.MaxLength = 7
            ' Price is ReadOnly, so its value has to be set before the row is added to the table.
            Me.columnPrice.ReadOnly = true
            Me.columnTrade_Flat.ReadOnly = true
            ' This is the last constraint. Once InitClass returns, every column exists and carries
            ' its final settings.
            Me.columnTrade_Flat.MaxLength = 1
        End Sub
        
        ''' <summary>
        ''' Returns a new detached row that has this table's columns. NewRow builds it through
        ''' NewRowFromBuilder below, which is why the cast to the typed row succeeds. The row is not
        ''' in Rows until it is added, and until then its ReadOnly columns can still be set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_BBG_ZALRORENTranCshRow() As sp_BBG_ZALRORENTranCshRow
            Return CType(Me.NewRow,sp_BBG_ZALRORENTranCshRow)
        End Function
        
        ''' <summary>
        ''' The base table creates its rows through this override, so each row it creates is a typed
        ''' row. The casts in the event handlers below depend on this.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New sp_BBG_ZALRORENTranCshRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class to expect. The class must match the one
        ''' NewRowFromBuilder constructs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(sp_BBG_ZALRORENTranCshRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first and raises the untyped RowChanged event. The typed event then
        ''' follows with the same row and action, so a listener on both sees the untyped one first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The typed event args are allocated only when a handler is attached.
            If (Not (Me.sp_BBG_ZALRORENTranCshRowChangedEvent) Is Nothing) Then
                ' The cast relies on NewRowFromBuilder having built every row of this table as the
                ' typed class.
                RaiseEvent sp_BBG_ZALRORENTranCshRowChanged(Me, New sp_BBG_ZALRORENTranCshRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranCshRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The Changing and Deleting handlers run before the change is applied. An exception thrown
        ''' by a typed handler propagates out of the operation that caused the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_BBG_ZALRORENTranCshRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_BBG_ZALRORENTranCshRowChanging(Me, New sp_BBG_ZALRORENTranCshRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranCshRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' When this event is raised for a row that is now marked deleted, reading its current
        ''' values raises an exception. A handler has to read the original version instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_BBG_ZALRORENTranCshRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_BBG_ZALRORENTranCshRowDeleted(Me, New sp_BBG_ZALRORENTranCshRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranCshRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the Deleted event, this event fires while the row's current values can still be
        ''' read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_BBG_ZALRORENTranCshRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_BBG_ZALRORENTranCshRowDeleting(Me, New sp_BBG_ZALRORENTranCshRowChangeEvent(CType(e.Row,sp_BBG_ZALRORENTranCshRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_BBG_ZALRORENTranCshRow(ByVal row As sp_BBG_ZALRORENTranCshRow)
            ' Rows.Remove deletes the row and accepts the change in one step. RejectChanges cannot
            ' restore the row afterwards, and no pending deletion is left for a later update to
            ' pick up.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML Schema complex type that describes this table. The type is a sequence of
        ''' an optional run of XML Schema elements followed by one diffgram element, plus two fixed
        ''' attributes. As a side effect, the dataset schema is registered in xs unless an identical
        ''' copy is already present. On every path, the returned type is built the same way, and
        ''' only xs differs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' The type is fully built before xs is examined, so both return paths hand back the
            ' same structure.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A new dataset is created only to read its Namespace and its serializable schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first particle of the sequence. Its MinOccurs of 0 lets instance data omit an
            ' inline schema.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            ' This slot allows any number of elements from the XML Schema namespace, such as an
            ' inline schema.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax validates the content only where a matching schema is known, and passes it
            ' through otherwise.
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            ' In an XSD sequence, order matters, so the schema slot must come before the diffgram
            ' slot.
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            ' This slot accepts only elements in the diffgram namespace, which is the format the
            ' DataSet uses to carry row data along with row state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required, since MaxOccurs is left at its default of
            ' 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The attribute is named "namespace" and is fixed to the dataset's namespace. A
            ' document that carries a different value does not match this type.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' These fixed attributes record the dataset namespace and the table type name, which
            ' identify the table on the receiving side.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This is a literal string, so it does not change if the class is renamed. It has to
            ' be kept equal to the table class name by hand.
            attribute2.FixedValue = "sp_BBG_ZALRORENTranCshDataTable"
            type.Attributes.Add(attribute2)
            ' The sequence is attached only after both wildcard items have been added to it.
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' If no schema for this namespace has been registered yet, the comparison is skipped
            ' and the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the dataset schema and s2 holds each candidate in turn, so only two
                ' buffers are needed however many schemas xs holds.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The dataset schema is serialized once. Each registered schema with the same
                    ' target namespace is then compared to it byte for byte.
                    dsSchema.Write(s1)
                    ' xs.Schemas with a namespace argument returns only the schemas whose target
                    ' namespace is the same, so schemas for other namespaces are never compared.
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' s2 is reset for each candidate, so a shorter schema does not leave bytes
                        ' behind from the one before.
                        s2.SetLength(0)
                        ' Writing a candidate leaves s2 positioned at its end, so the comparison
                        ' below must rewind it first.
                        schema.Write(s2)
                        ' Streams of different lengths cannot match, so the byte comparison runs
                        ' only when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            ' Both streams were left at their ends by Write. They are rewound so
                            ' that ReadByte starts from the first byte of each.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first differing byte or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. The identical
                            ' schema is already present, so it is not added again.
                            If (s1.Position = s1.Length) Then
                                ' The Return exits through the Finally block, which still closes
                                ' both streams.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams, including on the early Return above.
                    If (Not (s1) Is Nothing) Then
                        ' Both streams are created before the Try block, so these checks only
                        ' guard against Nothing and are never the reason a Close is skipped.
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when no identical schema was found. A different schema with the same
            ' target namespace is added alongside the existing ones, not in place of them.
            xs.Add(dsSchema)
            ' This runs when xs holds no schema for the namespace, or when every schema it holds
            ' differs in length or content from the dataset schema.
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
        ''' These fields are set by InitClass for a new table, or by InitVars after deserialization.
        ''' Until one of those has run, they are Nothing.
        ''' </summary>
        Private columnISIN As DataColumn
        
        ''' <summary>
        ''' Each field holds a column object, not a row value. Rows read their data through these
        ''' objects.
        ''' </summary>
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
        ''' The _2, _3 and _4 groups each repeat the five BOOK fields of the first group: type,
        ''' date, yield, price and value.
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
        
        ''' <summary>
        ''' The fourth group has the same five fields as the first three, so each BOOK group
        ''' contributes five columns.
        ''' </summary>
        Private columnBOOK_TYPE_4 As DataColumn
        
        Private columnBOOK_DATE_4 As DataColumn
        
        Private columnBOOK_YIELD_4 As DataColumn
        
        Private columnBOOK_PRICE_4 As DataColumn
        
        Private columnBOOK_VALUE_4 As DataColumn
        
        ''' <summary>
        ''' Creates an empty table with its columns built. No rows are added here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before the columns are built. BeginInit and EndInit bracket
            ' InitClass, so the column setup is treated as initialization.
            Me.TableName = "sp_CYSATIX_DailyPosition"
            Me.BeginInit
            Me.InitClass
            ' EndInit ends the initialization that BeginInit started, once InitClass has added
            ' every column.
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings only from the given table. It creates no columns, copies no
        ''' rows and calls neither InitClass nor InitVars, so the column fields are still Nothing
        ''' when it returns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            ' The name is always copied, so the new table takes the source table's name, whatever
            ' it is.
            Me.TableName = table.TableName
            ' table.DataSet must not be Nothing, because each comparison reads from it.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' A setting is copied only where it differs from the dataset's setting. Otherwise
                ' the table keeps following the dataset's value.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, not by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                ' Assigning Locale here makes the table stop following the dataset's locale.
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                ' The namespace is copied only when the table overrides the dataset's namespace.
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, whatever the dataset holds.
            Me.Prefix = table.Prefix
            ' MinimumCapacity affects only how much space is reserved for rows, not how many rows
            ' the table can hold.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the table from the serialized data. InitVars must run
        ''' after it, because the columns it looks up by name exist only once the base has rebuilt
        ''' them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the column object, which can be used to index a row, for example
        ''' row(table.ISINColumn). It returns Nothing until InitClass or InitVars has assigned the
        ''' field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ISINColumn() As DataColumn
            Get
                Return Me.columnISIN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property POS_CUR_PARColumn() As DataColumn
            Get
                Return Me.columnPOS_CUR_PAR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property POS_DATEColumn() As DataColumn
            Get
                Return Me.columnPOS_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property POS_FACEColumn() As DataColumn
            Get
                Return Me.columnPOS_FACE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEDOLColumn() As DataColumn
            Get
                Return Me.columnSEDOL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PORTFOLIOColumn() As DataColumn
            Get
                Return Me.columnPORTFOLIO
            End Get
        End Property
        
        ''' <summary>
        ''' Every Column property here returns its field unchanged and creates nothing on access.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_FX_RATEColumn() As DataColumn
            Get
                Return Me.columnBOOK_FX_RATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CUSIPColumn() As DataColumn
            Get
                Return Me.columnCUSIP
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CLIENT_IDColumn() As DataColumn
            Get
                Return Me.columnCLIENT_ID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_DATEColumn() As DataColumn
            Get
                Return Me.columnBOOK_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_PRICEColumn() As DataColumn
            Get
                Return Me.columnBOOK_PRICE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_YIELDColumn() As DataColumn
            Get
                Return Me.columnBOOK_YIELD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_TYPEColumn() As DataColumn
            Get
                Return Me.columnBOOK_TYPE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_VALUEColumn() As DataColumn
            Get
                Return Me.columnBOOK_VALUE
            End Get
        End Property
        
        ''' <summary>
        ''' The second BOOK group starts here. Its properties follow the same order as the fields:
        ''' type, date, yield, price and value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_TYPE_2Column() As DataColumn
            Get
                Return Me.columnBOOK_TYPE_2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_DATE_2Column() As DataColumn
            Get
                Return Me.columnBOOK_DATE_2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_YIELD_2Column() As DataColumn
            Get
                Return Me.columnBOOK_YIELD_2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_PRICE_2Column() As DataColumn
            Get
                Return Me.columnBOOK_PRICE_2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_VALUE_2Column() As DataColumn
            Get
                Return Me.columnBOOK_VALUE_2
            End Get
        End Property
        
        ''' <summary>
        ''' The third BOOK group starts here, in the same order as the second.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_TYPE_3Column() As DataColumn
            Get
                Return Me.columnBOOK_TYPE_3
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_DATE_3Column() As DataColumn
            Get
                Return Me.columnBOOK_DATE_3
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_YIELD_3Column() As DataColumn
            Get
                Return Me.columnBOOK_YIELD_3
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_PRICE_3Column() As DataColumn
            Get
                Return Me.columnBOOK_PRICE_3
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOK_VALUE_3Column() As DataColumn
            Get
                ' Like the other properties, this one returns the stored field unchanged, so it is
                ' Nothing on a table built only through the copying constructor.
                Return Me.columnBOOK_VALUE_3
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
