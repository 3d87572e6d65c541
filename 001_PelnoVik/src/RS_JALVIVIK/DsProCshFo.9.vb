' Defines typed tables nested in the DsProCshFo DataSet. The first table stores one bank total per
' fund code, trial-balance date and GL code, and offers typed add, find, remove, clone and
' XML-schema members. The second table, FoCshFundView, declares its column fields, its
' constructors, its column accessors, a row count and an indexer. InitClass builds the columns
' once, in the public constructor. After Clone or deserialization, InitVars only looks the
' existing columns up again by name, so the names used in InitClass and InitVars must stay
' identical. The base DataTable's row-change hooks are overridden to re-raise each change as a
' typed event that carries the typed row.
Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
    
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GetTBBankAmountForAutoCapBetweenFundDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetTBBankAmountForAutoCapBetweenFundRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting once the base class has run its own deleting logic, before
            ''' the row is marked deleted. Handlers receive the typed row and the DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetTBBankAmountForAutoCapBetweenFundRowDeleting As sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row is in the Deleted state. Reading its current
            ''' values there throws DeletedRowInaccessibleException, so handlers should use
            ''' DataRowVersion.Original.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetTBBankAmountForAutoCapBetweenFundRowDeleted As sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller built with Newsp_GetTBBankAmountForAutoCapBetweenFundRow and
            ''' filled in. Rows.Add rejects a row that already belongs to a table. It also throws a
            ''' ConstraintException if the row repeats an existing (qFundCode, TBDate, GLCode) key,
            ''' or leaves a non-null column empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetTBBankAmountForAutoCapBetweenFundRow(ByVal row As sp_GetTBBankAmountForAutoCapBetweenFundRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetTBBankAmountForAutoCapBetweenFundRow(ByVal qFundCode As String, ByVal FundPrefix As String, ByVal FG1 As String, ByVal TBDate As Date, ByVal GLCode As String, ByVal ShortGL As String, ByVal BankTotal As Decimal, ByVal FundCurrency As String, ByVal PaymentEntityLoc As String, ByVal qCurrencyCode As String, ByVal UPMultiClassType As Short) As sp_GetTBBankAmountForAutoCapBetweenFundRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds. The row stays detached until Rows.Add below.
                Dim rowsp_GetTBBankAmountForAutoCapBetweenFundRow As sp_GetTBBankAmountForAutoCapBetweenFundRow = CType(Me.NewRow,sp_GetTBBankAmountForAutoCapBetweenFundRow)
                ' The array is positional and must follow the column order set up in InitClass,
                ' from qFundCode at index 0 to UPMultiClassType at index 10. Swapping two String
                ' arguments would silently put each value in the other column, and only a
                ' MaxLength limit might catch it. BankTotal is ReadOnly, but it can still be set
                ' here because the row is detached when ItemArray is assigned.
                Dim columnValuesArray() As Object = New Object() {qFundCode, FundPrefix, FG1, TBDate, GLCode, ShortGL, BankTotal, FundCurrency, PaymentEntityLoc, qCurrencyCode, UPMultiClassType}
                rowsp_GetTBBankAmountForAutoCapBetweenFundRow.ItemArray = columnValuesArray
                ' If a second call repeats the same qFundCode, TBDate and GLCode, this line throws
                ' a ConstraintException from Constraint1. The new row is then never added or
                ' returned.
                Me.Rows.Add(rowsp_GetTBBankAmountForAutoCapBetweenFundRow)
                Return rowsp_GetTBBankAmountForAutoCapBetweenFundRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCodeTBDateGLCode(ByVal qFundCode As String, ByVal TBDate As Date, ByVal GLCode As String) As sp_GetTBBankAmountForAutoCapBetweenFundRow
                ' Rows.Find searches the primary key made by Constraint1, so the key values must
                ' come in the order qFundCode, TBDate, GLCode. For example, a row added as ("F01",
                ' 31-Jan, "1001") is found only by FindByqFundCodeTBDateGLCode("F01", 31-Jan,
                ' "1001"). When no row matches, Find returns Nothing and so does this method.
                Return CType(Me.Rows.Find(New Object() {qFundCode, TBDate, GLCode}),sp_GetTBBankAmountForAutoCapBetweenFundRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates the new table through CreateInstance and copies the
                ' columns, but the typed column fields of the copy are still unset. InitVars then
                ' points them at the copied columns by name.
                Dim cln As sp_GetTBBankAmountForAutoCapBetweenFundDataTable = CType(MyBase.Clone,sp_GetTBBankAmountForAutoCapBetweenFundDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base class create this typed table when cloning or copying, instead of
                ' a plain DataTable.
                Return New sp_GetTBBankAmountForAutoCapBetweenFundDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name, so a name must match the one given in InitClass
                ' exactly. A mismatch leaves the field as Nothing without any error.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundPrefix = MyBase.Columns("FundPrefix")
                Me.columnFG1 = MyBase.Columns("FG1")
                Me.columnTBDate = MyBase.Columns("TBDate")
                Me.columnGLCode = MyBase.Columns("GLCode")
                Me.columnShortGL = MyBase.Columns("ShortGL")
                Me.columnBankTotal = MyBase.Columns("BankTotal")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
                Me.columnPaymentEntityLoc = MyBase.Columns("PaymentEntityLoc")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnUPMultiClassType = MyBase.Columns("UPMultiClassType")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes their index order, which the
                ' ItemArray in the Add overload depends on. Each column is created as an XML
                ' element with no expression.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundPrefix = New Global.System.Data.DataColumn("FundPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundPrefix)
                Me.columnFG1 = New Global.System.Data.DataColumn("FG1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFG1)
                Me.columnTBDate = New Global.System.Data.DataColumn("TBDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBDate)
                Me.columnGLCode = New Global.System.Data.DataColumn("GLCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnShortGL = New Global.System.Data.DataColumn("ShortGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShortGL)
                Me.columnBankTotal = New Global.System.Data.DataColumn("BankTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankTotal)
                Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnPaymentEntityLoc = New Global.System.Data.DataColumn("PaymentEntityLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentEntityLoc)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnUPMultiClassType = New Global.System.Data.DataColumn("UPMultiClassType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPMultiClassType)
                ' The last argument, true, makes this three-column unique constraint the table's
                ' primary key. Find depends on it, and Rows.Add uses it to reject a duplicate key.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode, Me.columnTBDate, Me.columnGLCode}, true))
                ' AllowDBNull = false is checked when the row is added or its edit ends, so a row
                ' with this column left empty cannot enter the table. MaxLength makes assigning a
                ' string longer than 15 characters throw an ArgumentException, so a 16-character
                ' fund code is rejected.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundPrefix.AllowDBNull = false
                Me.columnFundPrefix.MaxLength = 15
                Me.columnFG1.AllowDBNull = false
                Me.columnFG1.MaxLength = 20
                ' TBDate gets no MaxLength because it is a Date column. The same holds for
                ' BankTotal and UPMultiClassType below.
                Me.columnTBDate.AllowDBNull = false
                Me.columnGLCode.AllowDBNull = false
                Me.columnGLCode.MaxLength = 30
                Me.columnShortGL.AllowDBNull = false
                Me.columnShortGL.MaxLength = 6
                ' BankTotal is the only column here that may be DBNull, since AllowDBNull is not
                ' turned off for it. Being ReadOnly, it can be set while a row is detached, but
                ' assigning it on a row already in the table throws a ReadOnlyException.
                Me.columnBankTotal.ReadOnly = true
                Me.columnFundCurrency.AllowDBNull = false
                ' The three-character limit on both currency columns rejects any longer currency
                ' string as soon as it is assigned.
                Me.columnFundCurrency.MaxLength = 3
                Me.columnPaymentEntityLoc.AllowDBNull = false
                Me.columnPaymentEntityLoc.MaxLength = 20
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnUPMultiClassType.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetTBBankAmountForAutoCapBetweenFundRow() As sp_GetTBBankAmountForAutoCapBetweenFundRow
                ' Returns a detached row holding column defaults. The caller must fill the
                ' required columns and pass the row to the Add overload that takes a row, or it
                ' never becomes part of the table.
                Return CType(Me.NewRow,sp_GetTBBankAmountForAutoCapBetweenFundRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base class calls this for every new row, which is why each row in this table
                ' can be cast to the typed row class.
                Return New sp_GetTBBankAmountForAutoCapBetweenFundRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type to use when it creates typed row arrays.
                Return GetType(sp_GetTBBankAmountForAutoCapBetweenFundRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first so that ordinary RowChanged handlers run before the
                ' typed event. The typed event is raised only when at least one handler is
                ' attached, which avoids building event arguments nobody reads.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GetTBBankAmountForAutoCapBetweenFundRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_GetTBBankAmountForAutoCapBetweenFundRowChanged(Me, New sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEvent(CType(e.Row,sp_GetTBBankAmountForAutoCapBetweenFundRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the change is committed to the row, so an exception thrown by a
                ' handler of either event stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetTBBankAmountForAutoCapBetweenFundRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetTBBankAmountForAutoCapBetweenFundRowChanging(Me, New sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEvent(CType(e.Row,sp_GetTBBankAmountForAutoCapBetweenFundRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By now the row is already in the Deleted state. The typed event passes the same
                ' row object together with the action from the base arguments.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetTBBankAmountForAutoCapBetweenFundRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetTBBankAmountForAutoCapBetweenFundRowDeleted(Me, New sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEvent(CType(e.Row,sp_GetTBBankAmountForAutoCapBetweenFundRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the deletion is applied. A handler that throws here keeps the row
                ' from being deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetTBBankAmountForAutoCapBetweenFundRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetTBBankAmountForAutoCapBetweenFundRowDeleting(Me, New sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEvent(CType(e.Row,sp_GetTBBankAmountForAutoCapBetweenFundRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetTBBankAmountForAutoCapBetweenFundRow(ByVal row As sp_GetTBBankAmountForAutoCapBetweenFundRow)
                ' Rows.Remove takes the row out of the table completely instead of marking it
                ' Deleted. No delete is recorded for a later update, and a row that is not in this
                ' table raises an exception.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Supplies the XML schema type for this table, as named by the XmlSchemaProvider
                ' pattern. The type is a sequence of two wildcard elements plus two fixed
                ' attributes, and it also makes sure the DataSet's own schema is present in xs.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProCshFo = New DsProCshFo()
                ' The first wildcard accepts any number of elements, including none, from the XML
                ' Schema namespace, and validates them only where a declaration exists.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' also validated loosely.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed attributes record the DataSet's namespace and this table's type name,
                ' so XML readers can map the data back to this table.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetTBBankAmountForAutoCapBetweenFundDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's full schema is written out so it can be compared with the schemas
                ' already registered under the same target namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If that namespace is already registered, the schemas stored under it are checked
                ' one by one. If any of them has exactly the same bytes, the method returns
                ' without adding a duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet's schema is serialized once into s1. Each candidate schema
                        ' is then written into s2 and compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate, so a shorter schema never
                            ' carries over bytes left from a longer one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are required before any bytes are compared. A
                            ' 1200-byte schema, for example, is skipped at once when checked
                            ' against a 1201-byte one.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each test reads one byte from each stream. The loop stops at the
                                ' first pair that differs or when s1 is used up, so only an
                                ' identical pair of streams leaves s1 at its end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The schema is
                                ' then already in xs, so the type is returned without calling
                                ' xs.Add.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was not yet in xs or no stored schema matched byte
                ' for byte, so the DataSet's schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FoCshFundViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoCshFundViewRow)
            
            ''' <summary>
            ''' Each field holds one column of FoCshFundView and is returned by the matching
            ''' read-only Column property below.
            ''' </summary>
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columnqAssetClass As Global.System.Data.DataColumn
            
            Private columnqKLSESector As Global.System.Data.DataColumn
            
            Private columnFaceValue As Global.System.Data.DataColumn
            
            Private columnCost As Global.System.Data.DataColumn
            
            Private columnExchgRateSF As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnRate As Global.System.Data.DataColumn
            
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnqCshTrnID As Global.System.Data.DataColumn
            
            Private columnqIntSector As Global.System.Data.DataColumn
            
            Private columnStockCurrency As Global.System.Data.DataColumn
            
            Private columnSectorName As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the columns are built. BeginInit and EndInit wrap
                ' InitClass so that column and constraint setup is treated as one initialization.
                Me.TableName = "FoCshFundView"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when the source table
                ' overrides its DataSet's value. Otherwise the new table keeps following whatever
                ' DataSet it ends up in.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whatever the DataSet holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor rebuilds the table from the serialized data. InitVars runs
                ' afterwards, so any column it looks up already exists.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' The column accessors return the cached fields. Code that needs a column by
                    ' reference, for example to build a DataView filter or read a row value,
                    ' should use these rather than looking up the name again.
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCost
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshTrnIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCshTrnID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SectorNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSectorName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until their changes are accepted, so
                    ' the number can exceed the count of rows still in use.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoCshFundViewRow
                Get
                    ' The cast always succeeds because rows come from the typed row factory. An
                    ' index outside 0 to Count - 1 throws from the Rows collection.
                    Return CType(Me.Rows(index),FoCshFundViewRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised before a row in FoCshFundView is changed. Handlers receive the typed row and
            ''' the action.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshFundViewRowChanging As FoCshFundViewRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
