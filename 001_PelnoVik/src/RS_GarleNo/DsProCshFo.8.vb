' Defines typed DataTables nested in the DsProCshFo DataSet. The first table's rows are keyed by
' qFundCode, TBDate and GLCode, and the second exposes a set of stock and cash-transaction
' columns. InitClass builds the columns, while InitVars rebinds the cached column fields to
' columns that already exist, by name; Clone and the deserialization constructor depend on that
' rebinding. Rows are always created through NewRowFromBuilder, so each row is the typed row class
' and the casts in the typed accessors and events succeed. GetTypedTableSchema supplies the XML
' schema for serialization and adds the DataSet schema to a schema set only when no byte-identical
' copy is already there.
Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProCshFo
        Inherits DataSet
        
        Partial Public Class sp_GetTBBankAmountForAutoCapBetweenFundDataTable
            Inherits TypedTableBase(Of sp_GetTBBankAmountForAutoCapBetweenFundRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base handler runs, while the row still holds its
            ''' values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetTBBankAmountForAutoCapBetweenFundRowDeleting As sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row is marked deleted, so handlers that read its
            ''' current values get DeletedRowInaccessibleException.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetTBBankAmountForAutoCapBetweenFundRowDeleted As sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be detached and belong to this table, typically from
            ''' Newsp_GetTBBankAmountForAutoCapBetweenFundRow. Adding it enforces the primary key
            ''' and the non-null rules set in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetTBBankAmountForAutoCapBetweenFundRow(ByVal row As sp_GetTBBankAmountForAutoCapBetweenFundRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row from positional values. The parameter order must match the
            ''' column order created in InitClass, so a change to the columns there means changing
            ''' this parameter list and the array together.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetTBBankAmountForAutoCapBetweenFundRow(ByVal qFundCode As String, ByVal FundPrefix As String, ByVal FG1 As String, ByVal TBDate As Date, ByVal GLCode As String, ByVal ShortGL As String, ByVal BankTotal As Decimal, ByVal FundCurrency As String, ByVal PaymentEntityLoc As String, ByVal qCurrencyCode As String, ByVal UPMultiClassType As Short) As sp_GetTBBankAmountForAutoCapBetweenFundRow
                Dim rowsp_GetTBBankAmountForAutoCapBetweenFundRow As sp_GetTBBankAmountForAutoCapBetweenFundRow = CType(Me.NewRow,sp_GetTBBankAmountForAutoCapBetweenFundRow)
                ' The values are assigned while the row is still detached. The key and null checks
                ' therefore run at Rows.Add, which throws if (qFundCode, TBDate, GLCode)
                ' duplicates an existing row or a required column is empty.
                Dim columnValuesArray() As Object = New Object() {qFundCode, FundPrefix, FG1, TBDate, GLCode, ShortGL, BankTotal, FundCurrency, PaymentEntityLoc, qCurrencyCode, UPMultiClassType}
                rowsp_GetTBBankAmountForAutoCapBetweenFundRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GetTBBankAmountForAutoCapBetweenFundRow)
                ' The same row object that was just added is returned, so later edits by the
                ' caller change the table's row directly.
                Return rowsp_GetTBBankAmountForAutoCapBetweenFundRow
            End Function
            
            ''' <summary>
            ''' Looks up a row through the primary key created by Constraint1. The lookup returns
            ''' Nothing when no row matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCodeTBDateGLCode(ByVal qFundCode As String, ByVal TBDate As Date, ByVal GLCode As String) As sp_GetTBBankAmountForAutoCapBetweenFundRow
                ' The array order must follow the key column order qFundCode, TBDate, GLCode.
                ' Passing the values in another order finds nothing, or throws if a value can't be
                ' converted to that column's type.
                Return CType(Me.Rows.Find(New Object() {qFundCode, TBDate, GLCode}),sp_GetTBBankAmountForAutoCapBetweenFundRow)
            End Function
            
            ''' <summary>
            ''' Copies the schema into a new typed instance obtained through CreateInstance, without
            ''' the rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_GetTBBankAmountForAutoCapBetweenFundDataTable = CType(MyBase.Clone,sp_GetTBBankAmountForAutoCapBetweenFundDataTable)
                ' The clone's cached column fields start empty. Without this rebinding, the
                ' clone's typed column properties and accessors would work against Nothing.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Base Clone and Copy call this to get an instance of this class, which lets the cast
            ''' in Clone succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_GetTBBankAmountForAutoCapBetweenFundDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each field by column name. DataColumnCollection returns Nothing for an
            ''' unknown name, so each name here must match InitClass exactly or the field silently
            ''' stays Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
            
            ''' <summary>
            ''' Creates the columns in the order that the positional Add overload relies on. It then
            ''' sets the primary key, the required columns and the string length limits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundPrefix = New DataColumn("FundPrefix", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFundPrefix)
                Me.columnFG1 = New DataColumn("FG1", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFG1)
                Me.columnTBDate = New DataColumn("TBDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTBDate)
                Me.columnGLCode = New DataColumn("GLCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnShortGL = New DataColumn("ShortGL", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnShortGL)
                Me.columnBankTotal = New DataColumn("BankTotal", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBankTotal)
                Me.columnFundCurrency = New DataColumn("FundCurrency", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnPaymentEntityLoc = New DataColumn("PaymentEntityLoc", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentEntityLoc)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnUPMultiClassType = New DataColumn("UPMultiClassType", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUPMultiClassType)
                ' Passing True makes this unique constraint the table's PrimaryKey. That is what
                ' Rows.Find uses, and it also makes the three key columns non-nullable.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode, Me.columnTBDate, Me.columnGLCode}, true))
                Me.columnqFundCode.AllowDBNull = false
                ' A qFundCode longer than 15 characters is rejected with an ArgumentException when
                ' it is assigned. A 15-character code is accepted and a 16-character code fails.
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundPrefix.AllowDBNull = false
                Me.columnFundPrefix.MaxLength = 15
                Me.columnFG1.AllowDBNull = false
                Me.columnFG1.MaxLength = 20
                Me.columnTBDate.AllowDBNull = false
                Me.columnGLCode.AllowDBNull = false
                Me.columnGLCode.MaxLength = 30
                Me.columnShortGL.AllowDBNull = false
                ' ShortGL allows at most 6 characters, a much tighter limit than the 30 allowed
                ' for GLCode above.
                Me.columnShortGL.MaxLength = 6
                ' BankTotal is read-only and is the only column here left nullable, so a row may
                ' hold DBNull in it. Once the row is in the table, assigning a value throws
                ' ReadOnlyException.
                Me.columnBankTotal.ReadOnly = true
                Me.columnFundCurrency.AllowDBNull = false
                ' Both currency columns, here and qCurrencyCode below, are capped at 3 characters.
                Me.columnFundCurrency.MaxLength = 3
                Me.columnPaymentEntityLoc.AllowDBNull = false
                Me.columnPaymentEntityLoc.MaxLength = 20
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                ' UPMultiClassType is a required Short. Values outside -32768 to 32767 fail
                ' conversion before they reach the row.
                Me.columnUPMultiClassType.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row filled with column defaults. It only becomes part of
            ''' the table when passed to Addsp_GetTBBankAmountForAutoCapBetweenFundRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetTBBankAmountForAutoCapBetweenFundRow() As sp_GetTBBankAmountForAutoCapBetweenFundRow
                Return CType(Me.NewRow,sp_GetTBBankAmountForAutoCapBetweenFundRow)
            End Function
            
            ''' <summary>
            ''' Base NewRow calls this, so every row in this table is the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GetTBBankAmountForAutoCapBetweenFundRow(builder)
            End Function
            
            ''' <summary>
            ''' The base class uses this type when it creates typed row arrays, for example from
            ''' Select.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_GetTBBankAmountForAutoCapBetweenFundRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so untyped RowChanged subscribers see the change before
            ''' typed subscribers. e.Action tells whether the row was added, changed, committed or
            ''' rolled back.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent sp_GetTBBankAmountForAutoCapBetweenFundRowChanged(Me, New sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEvent(CType(e.Row,sp_GetTBBankAmountForAutoCapBetweenFundRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the change is applied. An exception thrown by a handler propagates to
            ''' the code making the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent sp_GetTBBankAmountForAutoCapBetweenFundRowChanging(Me, New sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEvent(CType(e.Row,sp_GetTBBankAmountForAutoCapBetweenFundRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' The wrapped row is already deleted, so handlers can read only its Original version,
            ''' if it has one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_GetTBBankAmountForAutoCapBetweenFundRowDeleted(Me, New sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEvent(CType(e.Row,sp_GetTBBankAmountForAutoCapBetweenFundRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' The base handler runs first, followed by the typed Deleting event, while the row's
            ''' values are still readable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_GetTBBankAmountForAutoCapBetweenFundRowDeleting(Me, New sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEvent(CType(e.Row,sp_GetTBBankAmountForAutoCapBetweenFundRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once instead of marking it deleted. No
            ''' pending deletion remains for a later update to act on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetTBBankAmountForAutoCapBetweenFundRow(ByVal row As sp_GetTBBankAmountForAutoCapBetweenFundRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type used for XML serialization of this table. It is an open
            ''' sequence of XML Schema content followed by a required diffgram element, plus fixed
            ''' namespace and tableTypeName attributes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType()
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProCshFo = New DsProCshFo()
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue marks the occurrence count as unbounded, while MinOccurs 0 lets
                ' the element be absent.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 makes the diffgram element mandatory, with at most one occurrence by
                ' default.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The table type name is fixed here, so renaming the class also requires changing
                ' this string.
                attribute2.FixedValue = "sp_GetTBBankAmountForAutoCapBetweenFundDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                ' Skips adding the schema when an identical one is already registered. The check
                ' compares the serialized bytes of each schema under the same target namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim currentSchema As Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            currentSchema = CType(schemas.Current,Schema.XmlSchema)
                            ' s2 is cleared for every candidate, while s1 keeps the single
                            ' serialization of this DataSet's schema.
                            s2.SetLength(0)
                            currentSchema.Write(s2)
                            ' Schemas of different lengths can't be identical, so the byte loop
                            ' runs only on equal lengths.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together until s1 ends or a byte differs.
                                ' With two 500-byte schemas that differ at index 10, the loop
                                ' stops with s1.Position at 11.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the existing
                                ' schema is reused and nothing is added.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return inside the loop, so both
                        ' memory streams are closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the set lacks this namespace, or when every schema under it differs
                ' byte-for-byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable,  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FoCshFundViewDataTable
            Inherits TypedTableBase(Of FoCshFundViewRow)
            
            ''' <summary>
            ''' Each column field below is returned unchanged by its matching Column property, so a
            ''' field that is never assigned makes that property return Nothing.
            ''' </summary>
            Private columnqStockCode As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnqAssetClass As DataColumn
            
            Private columnqKLSESector As DataColumn
            
            Private columnFaceValue As DataColumn
            
            Private columnCost As DataColumn
            
            Private columnExchgRateSF As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnRate As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnqCshTrnID As DataColumn
            
            Private columnqIntSector As DataColumn
            
            Private columnStockCurrency As DataColumn
            
            Private columnSectorName As DataColumn
            
            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass, so column and constraint setup inside it is
            ''' finished together at EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "FoCshFundView"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from another table, not its columns or rows.
            ''' table.DataSet must not be Nothing, because each comparison below dereferences it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when they differ from the
                ' owning DataSet, so matching values stay inherited.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString culture names rather than by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the schema and data from the serialization stream.
            ''' InitVars then rebinds the cached column fields to the restored columns by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns its cached field, for use in expressions, sorting or
            ''' binding without a lookup by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As DataColumn
                Get
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FaceValueColumn() As DataColumn
                Get
                    Return Me.columnFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostColumn() As DataColumn
                Get
                    Return Me.columnCost
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As DataColumn
                Get
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RateColumn() As DataColumn
                Get
                    Return Me.columnRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshTrnIDColumn() As DataColumn
                Get
                    Return Me.columnqCshTrnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SectorNameColumn() As DataColumn
                Get
                    Return Me.columnSectorName
                End Get
            End Property
            
            ''' <summary>
            ''' Equal to Rows.Count, which includes rows marked deleted but not yet accepted.
            ''' Browsable(false) hides it from designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the untyped row at the index, and an index outside 0 to Count - 1 throws from
            ''' Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoCshFundViewRow
                Get
                    Return CType(Me.Rows(index),FoCshFundViewRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging, declared for this table's typed row change events.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCshFundViewRowChanging As FoCshFundViewRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
