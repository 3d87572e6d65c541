' Defines two typed ADO.NET tables nested inside the DsProGenFo DataSet: a history table of
' instruction records and an instruction table. For the history table, InitClass creates the 22
' columns with their types, null rules, lengths and a primary-key constraint, and InitVars later
' re-links the same column fields by name when the schema already exists. Rows are created through
' NewRowFromBuilder, so the typed row class is what the change and delete overrides cast to before
' raising their typed events. GetTypedTableSchema supplies the XML schema used when the table is
' serialized, and it registers the DataSet's schema in the caller's schema set at most once per
' identical copy.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class FoDORDAVIOInstructionTrnHstDataTable
            Inherits TypedTableBase(Of FoDORDAVIOInstructionTrnHstRow)
            
            ''' <summary>
            ''' Re-links each column field to a column already in MyBase.Columns, for use when the
            ''' columns came from elsewhere, such as deserialization, rather than from InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The lookup is by name, so each string here must match the name given in
                ' InitClass exactly; a name that is not found makes DataColumnCollection return
                ' Nothing, and the matching field and any code that uses it then hold Nothing.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqInstructionID = MyBase.Columns("qInstructionID")
                Me.columnqRepresentativeID = MyBase.Columns("qRepresentativeID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnUnit = MyBase.Columns("Unit")
                Me.columnPriceType = MyBase.Columns("PriceType")
                Me.columnPriceMax = MyBase.Columns("PriceMax")
                Me.columnPriceMin = MyBase.Columns("PriceMin")
                Me.columnRemark = MyBase.Columns("Remark")
                Me.columnExpiryDate = MyBase.Columns("ExpiryDate")
                Me.columnEmail_Status = MyBase.Columns("Email_Status")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnCreated_TimeStamp = MyBase.Columns("Created_TimeStamp")
                Me.columnCreated_User = MyBase.Columns("Created_User")
                Me.columnCancelled_TimeStamp = MyBase.Columns("Cancelled_TimeStamp")
                Me.columnCancelled_User = MyBase.Columns("Cancelled_User")
                Me.columnExecuted_TimeStamp = MyBase.Columns("Executed_TimeStamp")
                Me.columnExecuted_User = MyBase.Columns("Executed_User")
            End Sub
            
            ''' <summary>
            ''' Builds the history table's schema from scratch: it creates and adds each column,
            ''' then adds the key constraint, then sets null and length rules. Columns must be added
            ''' before the constraint that refers to them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column serialize as a child element of the row
                ' element in XML, not as an attribute. The null default value argument leaves the
                ' column with no caption override.
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqInstructionID = New DataColumn("qInstructionID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqInstructionID)
                Me.columnqRepresentativeID = New DataColumn("qRepresentativeID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRepresentativeID)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                ' Unit is Decimal, so quantities keep exact decimal digits; a value such as
                ' 1000.125 is stored without binary rounding.
                Me.columnUnit = New DataColumn("Unit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnit)
                Me.columnPriceType = New DataColumn("PriceType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceType)
                ' PriceMax and PriceMin are Double, unlike Unit. In VB, Decimal combined with
                ' Double gives a Double, so an expression such as Unit * PriceMax loses Decimal
                ' exactness and carries binary rounding (0.1 is not exact).
                Me.columnPriceMax = New DataColumn("PriceMax", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceMax)
                Me.columnPriceMin = New DataColumn("PriceMin", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceMin)
                Me.columnRemark = New DataColumn("Remark", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemark)
                Me.columnExpiryDate = New DataColumn("ExpiryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpiryDate)
                Me.columnEmail_Status = New DataColumn("Email_Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmail_Status)
                Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnCreated_TimeStamp = New DataColumn("Created_TimeStamp", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreated_TimeStamp)
                Me.columnCreated_User = New DataColumn("Created_User", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreated_User)
                Me.columnCancelled_TimeStamp = New DataColumn("Cancelled_TimeStamp", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelled_TimeStamp)
                Me.columnCancelled_User = New DataColumn("Cancelled_User", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelled_User)
                Me.columnExecuted_TimeStamp = New DataColumn("Executed_TimeStamp", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExecuted_TimeStamp)
                Me.columnExecuted_User = New DataColumn("Executed_User", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExecuted_User)
                ' The third argument True makes this unique constraint the table's primary key on
                ' qInstructionID. Adding a row whose qInstructionID already exists in the table
                ' throws ConstraintException, and Rows.Find can look rows up by this value.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqInstructionID}, true))
                ' Each of the 22 columns in this table is set to disallow DBNull, and none gets a
                ' default value. A new row therefore needs a value in each column before it is
                ' added, or the add throws NoNullAllowedException.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqInstructionID.AllowDBNull = false
                Me.columnqInstructionID.Unique = true
                ' MaxLength applies to string values assigned to the column. A qInstructionID of
                ' 20 characters is rejected with an exception, while 19 characters is accepted.
                Me.columnqInstructionID.MaxLength = 19
                Me.columnqRepresentativeID.AllowDBNull = false
                Me.columnqRepresentativeID.MaxLength = 25
                Me.columnqTrnCode.AllowDBNull = false
                ' Trade codes are capped at 4 characters and product types at 3 (below), so a
                ' 5-character qTrnCode value is rejected on assignment.
                Me.columnqTrnCode.MaxLength = 4
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnUnit.AllowDBNull = false
                Me.columnPriceType.AllowDBNull = false
                Me.columnPriceType.MaxLength = 25
                Me.columnPriceMax.AllowDBNull = false
                Me.columnPriceMin.AllowDBNull = false
                Me.columnRemark.AllowDBNull = false
                Me.columnRemark.MaxLength = 150
                Me.columnExpiryDate.AllowDBNull = false
                Me.columnEmail_Status.AllowDBNull = false
                Me.columnEmail_Status.MaxLength = 150
                Me.columnStatus.AllowDBNull = false
                ' Status holds at most a single character.
                Me.columnStatus.MaxLength = 1
                Me.columnCreated_TimeStamp.AllowDBNull = false
                Me.columnCreated_User.AllowDBNull = false
                Me.columnCreated_User.MaxLength = 50
                ' The cancelled and executed timestamp and user columns also disallow DBNull. A
                ' row created before it is cancelled or executed still needs values in these four
                ' columns before it can be added.
                Me.columnCancelled_TimeStamp.AllowDBNull = false
                Me.columnCancelled_User.AllowDBNull = false
                Me.columnCancelled_User.MaxLength = 50
                Me.columnExecuted_TimeStamp.AllowDBNull = false
                Me.columnExecuted_User.AllowDBNull = false
                Me.columnExecuted_User.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a new detached row shaped by this table's columns. It is not in Rows until
            ''' it is added, and because no column has a default, each column starts without a
            ''' usable value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoDORDAVIOInstructionTrnHstRow() As FoDORDAVIOInstructionTrnHstRow
                ' NewRow goes through NewRowFromBuilder, so the returned object is already a
                ' FoDORDAVIOInstructionTrnHstRow and the CType conversion does not fail.
                Return CType(Me.NewRow,FoDORDAVIOInstructionTrnHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row this table creates is a FoDORDAVIOInstructionTrnHstRow. The casts in
                ' NewFoDORDAVIOInstructionTrnHstRow and in the event overrides rely on this.
                Return New FoDORDAVIOInstructionTrnHstRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base DataTable so that row arrays the base class
            ''' builds for this table use the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(FoDORDAVIOInstructionTrnHstRow)
            End Function
            
            ''' <summary>
            ''' The base call runs first, so the plain RowChanged event reaches its handlers before
            ''' the typed one. The typed event is raised only when at least one handler is attached,
            ''' which avoids building the event arguments otherwise.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.FoDORDAVIOInstructionTrnHstRowChangedEvent) Is Nothing) Then
                    ' e.Action passes through unchanged. For example, an edited row arrives with
                    ' DataRowAction.Change, and a newly added row arrives with DataRowAction.Add.
                    RaiseEvent FoDORDAVIOInstructionTrnHstRowChanged(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the change is applied, after the base RowChanging event. Typed handlers
            ''' see the row with its proposed values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.FoDORDAVIOInstructionTrnHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnHstRowChanging(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' After the base RowDeleted event, the row is in the Deleted state. A handler that
            ''' reads its current values gets DeletedRowInaccessibleException and must read the
            ''' Original version instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoDORDAVIOInstructionTrnHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnHstRowDeleted(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised while the row can still be read normally, before it enters the Deleted state,
            ''' so handlers that need the row's current values belong on this event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoDORDAVIOInstructionTrnHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnHstRowDeleting(Me, New FoDORDAVIOInstructionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of marking it
            ''' Deleted. No deletion remains pending for RejectChanges to undo or for a data adapter
            ''' update to send.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoDORDAVIOInstructionTrnHstRow(ByVal row As FoDORDAVIOInstructionTrnHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by an XmlSchemaProviderAttribute, as on the instruction table class below, so
            ''' XML serialization calls it to obtain the table's XML type. It returns a complex type
            ''' that accepts schema content followed by diffgram content, and it makes sure the
            ''' owning DataSet's schema is present in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh DsProGenFo instance is created only to read its Namespace and its
                ' serializable schema. No data from it is used.
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                ' Optional, repeatable content in the XML Schema namespace carries the inline
                ' schema that may precede the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses maxOccurs="unbounded".
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                ' At least one element in the diffgram namespace is required (MinOccurs 1). This
                ' is where the table's rows and their change state travel.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace and tableTypeName attributes tie the XML back to this
                ' DataSet's namespace and to the FoDORDAVIOInstructionTrnHstDataTable table type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoDORDAVIOInstructionTrnHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison below runs only when xs already has schemas under the
                ' DataSet's target namespace. Otherwise control goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is written once into s1, and each existing schema in
                        ' that namespace is then written into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is truncated before each candidate so that the bytes of an
                            ' earlier schema cannot mix with the current one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for schemas of a
                            ' different size. For example, a 1180-byte candidate against a
                            ' 1200-byte s1 is rejected without reading either stream.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per step. The loop ends either
                                ' at the end of s1 or at the first position where the two bytes
                                ' differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the comparison runs to the end of s1, the schema counts as
                                ' already present. Returning here leaves xs unchanged, so the same
                                ' schema is not added a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit path,
                        ' including the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched byte for byte. The
                ' DataSet schema is added, and the same type object is returned in either case.
                xs.Add(dsSchema)
                Return type
            End Function
            
            ''' <summary>
            ''' Each typed event carries the row cast to FoDORDAVIOInstructionTrnHstRow together with the
            ''' action from the underlying DataRowChangeEventArgs.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnHstRowChanging As FoDORDAVIOInstructionTrnHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged, after the base RowChanged event has run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnHstRowChanged As FoDORDAVIOInstructionTrnHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row's current values can still be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnHstRowDeleting As FoDORDAVIOInstructionTrnHstRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted. The row passed to handlers is already in the Deleted
            ''' state.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnHstRowDeleted As FoDORDAVIOInstructionTrnHstRowChangeEventHandler
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FoDORDAVIOInstructionTrnDataTable
            Inherits TypedTableBase(Of FoDORDAVIOInstructionTrnRow)
            
            ''' <summary>
            ''' Each column field is returned as-is by its matching ...Column property below, with
            ''' no lookup by name at access time.
            ''' </summary>
            Private columnqInstructionID As DataColumn
            
            Private columnqRepresentativeID As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnSettleDate As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnUnit As DataColumn
            
            Private columnPrice As DataColumn
            
            Private columnDCI_CurrencyPair As DataColumn
            
            Private columnDCI_BaseCurrency As DataColumn
            
            Private columnDCI_AltCurrency As DataColumn
            
            Private columnDCI_Tenor As DataColumn
            
            Private columnDCI_SpotRate As DataColumn
            
            Private columnDCI_StrikeRate As DataColumn
            
            Private columnDCI_Yield As DataColumn
            
            Private columnFX_BuyCur As DataColumn
            
            Private columnFX_SellCur As DataColumn
            
            Private columnFX_BuyRetailAmt As DataColumn
            
            Private columnFX_SellRetailAmt As DataColumn
            
            Private columnFX_ExchgRateRetail As DataColumn
            
            Private columnFX_SettCurrency As DataColumn
            
            Private columnFX_CurrencyPair As DataColumn
            
            Private columnDIS_FundManager As DataColumn
            
            Private columnDIS_Market As DataColumn
            
            Private columnDIS_PriceLimit As DataColumn
            
            Private columnPlacedVia As DataColumn
            
            Private columnStatus As DataColumn
            
            Private columnRemark As DataColumn
            
            Private columnEmail_Status As DataColumn
            
            Private columnCreated_TimeStamp As DataColumn
            
            Private columnCreated_User As DataColumn
            
            Private columnCancelled_TimeStamp As DataColumn
            
            Private columnCancelled_User As DataColumn
            
            Private columnExecuted_TimeStamp As DataColumn
            
            Private columnExecuted_User As DataColumn
            
            ''' <summary>
            ''' Creates an empty table with its columns in place. TableName is set before InitClass,
            ''' and BeginInit/EndInit bracket the column setup so that the table completes its
            ''' initialization once, after the setup.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "FoDORDAVIOInstructionTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without copying its columns or
            ''' rows. table.DataSet is dereferenced below, so the table passed in must belong to a
            ''' DataSet; otherwise a NullReferenceException follows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. When they match, this table keeps inheriting from
                ' whichever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name. A table using fr-FR inside a DataSet using
                ' en-US gets fr-FR copied; if both use en-US, nothing is set here.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because neither is
                ' inherited from the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base class rebuilds the columns from info, and
            ''' InitVars then binds the column fields to those columns by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' These read-only properties expose the column objects, so callers can index rows,
            ''' build DataViews or set column properties without spelling column names as strings.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInstructionIDColumn() As DataColumn
                Get
                    Return Me.columnqInstructionID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRepresentativeIDColumn() As DataColumn
                Get
                    Return Me.columnqRepresentativeID
                End Get
            End Property
            
            ''' <summary>
            ''' The TradeDate and SettleDate columns have accessors like the others. Their data
            ''' types are fixed by the column definitions, not by these properties.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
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
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitColumn() As DataColumn
                Get
                    Return Me.columnUnit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceColumn() As DataColumn
                Get
                    Return Me.columnPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DCI_CurrencyPairColumn() As DataColumn
                Get
                    Return Me.columnDCI_CurrencyPair
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DCI_BaseCurrencyColumn() As DataColumn
                Get
                    Return Me.columnDCI_BaseCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DCI_AltCurrencyColumn() As DataColumn
                Get
                    Return Me.columnDCI_AltCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DCI_TenorColumn() As DataColumn
                Get
                    Return Me.columnDCI_Tenor
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DCI_SpotRateColumn() As DataColumn
                Get
                    Return Me.columnDCI_SpotRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DCI_StrikeRateColumn() As DataColumn
                Get
                    Return Me.columnDCI_StrikeRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DCI_YieldColumn() As DataColumn
                Get
                    Return Me.columnDCI_Yield
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FX_BuyCurColumn() As DataColumn
                Get
                    Return Me.columnFX_BuyCur
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FX_SellCurColumn() As DataColumn
                Get
                    Return Me.columnFX_SellCur
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FX_BuyRetailAmtColumn() As DataColumn
                Get
                    Return Me.columnFX_BuyRetailAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FX_SellRetailAmtColumn() As DataColumn
                Get
                    Return Me.columnFX_SellRetailAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FX_ExchgRateRetailColumn() As DataColumn
                Get
                    Return Me.columnFX_ExchgRateRetail
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FX_SettCurrencyColumn() As DataColumn
                Get
                    Return Me.columnFX_SettCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FX_CurrencyPairColumn() As DataColumn
                Get
                    Return Me.columnFX_CurrencyPair
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DIS_FundManagerColumn() As DataColumn
                Get
                    Return Me.columnDIS_FundManager
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DIS_MarketColumn() As DataColumn
                Get
                    Return Me.columnDIS_Market
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DIS_PriceLimitColumn() As DataColumn
                Get
                    Return Me.columnDIS_PriceLimit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PlacedViaColumn() As DataColumn
                Get
                    Return Me.columnPlacedVia
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarkColumn() As DataColumn
                Get
                    Return Me.columnRemark
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Email_StatusColumn() As DataColumn
                Get
                    Return Me.columnEmail_Status
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Created_TimeStampColumn() As DataColumn
                Get
                    Return Me.columnCreated_TimeStamp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Created_UserColumn() As DataColumn
                Get
                    Return Me.columnCreated_User
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the field as it stands. The result is Nothing if the column field has not
            ''' been assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Cancelled_TimeStampColumn() As DataColumn
                Get
                    Return Me.columnCancelled_TimeStamp
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of RowChanging, RowChanged, RowDeleting and RowDeleted, each
            ''' carrying the row as FoDORDAVIOInstructionTrnRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowChanging As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Handlers receive the row already cast to FoDORDAVIOInstructionTrnRow, so they need
            ''' no conversion from DataRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowChanged As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowDeleting As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' If this event is raised for a row already in the Deleted state, reading that row's
            ''' current column values throws DeletedRowInaccessibleException, and the Original row
            ''' version must be used instead.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowDeleted As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
