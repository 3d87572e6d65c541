' Two strongly typed DataTable classes are nested in the DsProCshFo DataSet:
' sp_GetTBBankAmountForAutoCapBetweenFundDataTable, which has eleven columns and a three-column
' primary key, and FoCshFundViewDataTable, which has fourteen columns. Each table keeps its
' DataColumn objects in private fields. InitClass fills those fields when it builds the schema,
' and InitVars fills them again by column name after cloning or deserialization. Typed rows come
' only from NewRowFromBuilder, so the casts in NewRow, Find, Item and the event overrides hold.
' Each row change runs the base DataTable handler first and then raises the matching typed event.
' GetTypedTableSchema supplies the XML schema type for the first table and registers the DataSet's
' schema in the caller's set when no matching copy is already present.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_SysaVel
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetTBBankAmountForAutoCapBetweenFundDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetTBBankAmountForAutoCapBetweenFundRow)
        
        ''' <summary>
        ''' The OnRowDeleting override below raises this event, and only when at least one handler
        ''' is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetTBBankAmountForAutoCapBetweenFundRowDeleting As sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEventHandler
        
        ''' <summary>
        ''' The OnRowDeleted override raises this event after the base handler has run, so the row
        ''' is already marked deleted when handlers see it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetTBBankAmountForAutoCapBetweenFundRowDeleted As sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEventHandler
        
        ''' <summary>
        ''' The row must have come from this table's NewRow. Rows.Add checks the primary key, the
        ''' non-null columns and the MaxLength limits, and throws if any of them fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_GetTBBankAmountForAutoCapBetweenFundRow(ByVal row As sp_GetTBBankAmountForAutoCapBetweenFundRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The arguments are put into the new row by position, so their order must match the column
        ''' order that InitClass adds: qFundCode, FundPrefix, FG1, TBDate, GLCode, ShortGL,
        ''' BankTotal, FundCurrency, PaymentEntityLoc, qCurrencyCode, UPMultiClassType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_GetTBBankAmountForAutoCapBetweenFundRow(ByVal qFundCode As String, ByVal FundPrefix As String, ByVal FG1 As String, ByVal TBDate As Date, ByVal GLCode As String, ByVal ShortGL As String, ByVal BankTotal As Decimal, ByVal FundCurrency As String, ByVal PaymentEntityLoc As String, ByVal qCurrencyCode As String, ByVal UPMultiClassType As Short) As sp_GetTBBankAmountForAutoCapBetweenFundRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds.
            Dim rowsp_GetTBBankAmountForAutoCapBetweenFundRow As sp_GetTBBankAmountForAutoCapBetweenFundRow = CType(Me.NewRow,sp_GetTBBankAmountForAutoCapBetweenFundRow)
            ' The eleven values are boxed in InitClass column order. If the table had a different
            ' column count or order, the values would land in the wrong columns or the assignment
            ' would fail.
            Dim columnValuesArray() As Object = New Object() {qFundCode, FundPrefix, FG1, TBDate, GLCode, ShortGL, BankTotal, FundCurrency, PaymentEntityLoc, qCurrencyCode, UPMultiClassType}
            ' This assignment happens while the row is still detached, which is how a value can be
            ' given to the read-only BankTotal column.
            rowsp_GetTBBankAmountForAutoCapBetweenFundRow.ItemArray = columnValuesArray
            ' A second row with the same qFundCode, TBDate and GLCode fails here with a
            ' ConstraintException, and the caller gets no row.
            Me.Rows.Add(rowsp_GetTBBankAmountForAutoCapBetweenFundRow)
            Return rowsp_GetTBBankAmountForAutoCapBetweenFundRow
        End Function
        
        ''' <summary>
        ''' Searches on the primary key that InitClass sets up, with the key values in the same
        ''' order as the key columns. It returns Nothing when no row matches, for example when the
        ''' date differs from the stored TBDate only in its time part.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundCodeTBDateGLCode(ByVal qFundCode As String, ByVal TBDate As Date, ByVal GLCode As String) As sp_GetTBBankAmountForAutoCapBetweenFundRow
            ' Rows.Find needs a primary key on the table. The unique constraint created with
            ' isPrimaryKey true supplies it, and the three values must follow its column order.
            Return CType(Me.Rows.Find(New Object() {qFundCode, TBDate, GLCode}),sp_GetTBBankAmountForAutoCapBetweenFundRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but not the rows, and it gives the copy its own
        ''' DataColumn objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sp_GetTBBankAmountForAutoCapBetweenFundDataTable = CType(MyBase.Clone,sp_GetTBBankAmountForAutoCapBetweenFundDataTable)
            ' Rebinds the copy's column fields to the columns the copy actually holds, so its
            ' typed column properties don't point at another table's columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base cloning code calls this, so the copy is of this typed class and not a plain
            ' DataTable.
            Return New sp_GetTBBankAmountForAutoCapBetweenFundDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name in the existing Columns collection and does not create any.
        ''' A name that isn't present leaves its field as Nothing. Clone calls this after copying
        ''' the schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        ''' Builds the schema once, in this order: columns first, then the key constraint, then the
        ''' per-column limits. The order of the Columns.Add calls sets the column positions that the
        ''' value-list Add method relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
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
            ' Passing true makes this constraint the table's primary key, which is what
            ' FindByqFundCodeTBDateGLCode depends on. Only the combination of the three values has
            ' to be unique, so two rows may share a qFundCode as long as their TBDate or GLCode
            ' differs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode, Me.columnTBDate, Me.columnGLCode}, true))
            ' Every column except BankTotal is set to reject DBNull, so BankTotal is the only
            ' column that may be left empty.
            Me.columnqFundCode.AllowDBNull = false
            ' A qFundCode longer than 15 characters, such as one of 16, is rejected when it is
            ' assigned to the row.
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundPrefix.AllowDBNull = false
            Me.columnFundPrefix.MaxLength = 15
            Me.columnFG1.AllowDBNull = false
            Me.columnFG1.MaxLength = 20
            Me.columnTBDate.AllowDBNull = false
            Me.columnGLCode.AllowDBNull = false
            Me.columnGLCode.MaxLength = 30
            Me.columnShortGL.AllowDBNull = false
            ' ShortGL takes at most 6 characters. A 7-character value fails on assignment and is
            ' not truncated.
            Me.columnShortGL.MaxLength = 6
            ' The row can take a value here only while it is new; the value-list Add method sets
            ' it before Rows.Add. Changing it after the row is in the table throws.
            Me.columnBankTotal.ReadOnly = true
            Me.columnFundCurrency.AllowDBNull = false
            ' FundCurrency and qCurrencyCode are both capped at 3 characters.
            Me.columnFundCurrency.MaxLength = 3
            Me.columnPaymentEntityLoc.AllowDBNull = false
            Me.columnPaymentEntityLoc.MaxLength = 20
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnUPMultiClassType.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that carries this table's schema. It is not part of Rows until it
        ''' is passed to Addsp_GetTBBankAmountForAutoCapBetweenFundRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_GetTBBankAmountForAutoCapBetweenFundRow() As sp_GetTBBankAmountForAutoCapBetweenFundRow
            Return CType(Me.NewRow,sp_GetTBBankAmountForAutoCapBetweenFundRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this factory, so every row this table creates is of the typed row
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_GetTBBankAmountForAutoCapBetweenFundRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable machinery which row class to use when it builds typed row
        ''' arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_GetTBBankAmountForAutoCapBetweenFundRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first so its own listeners are notified. The typed event is raised
        ''' only when its backing delegate is not Nothing, which also avoids building event
        ''' arguments when no one is listening.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Checks the event's backing field because a RaiseEvent with no subscribers would
            ' still create the argument object.
            If (Not (Me.sp_GetTBBankAmountForAutoCapBetweenFundRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_GetTBBankAmountForAutoCapBetweenFundRowChanged(Me, New sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEvent(CType(e.Row,sp_GetTBBankAmountForAutoCapBetweenFundRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs before the typed Changing event. An exception thrown by a
            ' handler of either event cancels the pending change.
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_GetTBBankAmountForAutoCapBetweenFundRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_GetTBBankAmountForAutoCapBetweenFundRowChanging(Me, New sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEvent(CType(e.Row,sp_GetTBBankAmountForAutoCapBetweenFundRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The typed Deleted event follows the base notification and carries the same row and
            ' action.
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_GetTBBankAmountForAutoCapBetweenFundRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_GetTBBankAmountForAutoCapBetweenFundRowDeleted(Me, New sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEvent(CType(e.Row,sp_GetTBBankAmountForAutoCapBetweenFundRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting handlers run before the row is marked deleted, so they can still read its
            ' current values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_GetTBBankAmountForAutoCapBetweenFundRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_GetTBBankAmountForAutoCapBetweenFundRowDeleting(Me, New sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEvent(CType(e.Row,sp_GetTBBankAmountForAutoCapBetweenFundRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove acts like Delete followed by AcceptChanges, so the row leaves the table at
        ''' once and is not kept as a pending deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_GetTBBankAmountForAutoCapBetweenFundRow(ByVal row As sp_GetTBBankAmountForAutoCapBetweenFundRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Serves as the XML schema provider for this table. It returns a complex type made of an
        ''' open content sequence and two fixed attributes, and adds the DataSet's schema to xs only
        ''' when no schema in xs already matches it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DsProCshFo instance is created here only to read its Namespace and its
            ' serializable schema.
            Dim ds As DsProCshFo = New DsProCshFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero or more elements from the XML Schema namespace, which
            ' lets an inline schema appear. Lax processing means they are validated only where a
            ' definition is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' carries the row data.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fixed attribute ties the serialized form to the DataSet's namespace. The attribute
            ' at 204 does the same for the table's type name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_GetTBBankAmountForAutoCapBetweenFundDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only when xs already holds schemas for this target namespace.
            ' Otherwise the schema is added directly at 243.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1 and then compared against each
                    ' candidate that is written into s2.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 before each write keeps bytes from a longer earlier schema
                        ' from staying at the end of the stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The lengths are compared first, so schemas whose serialized sizes differ
                        ' skip the byte loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each test reads one byte from each stream. The loop stops at the end
                            ' of s1 or right after reading a pair that differs, so for two 5-byte
                            ' streams that differ at the first byte, s1.Position stops at 1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a match: the type is returned
                            ' and xs is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return and on exceptions as well, so both streams are
                    ' closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no candidate passed the byte comparison, or when the namespace was not
            ' in xs at all.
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
        ''' Each column field is set when the schema is built and set again by InitVars after
        ''' deserialization. Each one is exposed through the read-only Column property of the same
        ''' name.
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
        
        ''' <summary>
        ''' The table name is set before the schema is built. BeginInit and EndInit wrap the
        ''' InitClass call so that the column and constraint setup is applied as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoCshFundView"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings only, with no columns or rows. The source table must belong
        ''' to a DataSet, because its DataSet's properties are read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' DataSet's value. Otherwise this table takes them from whichever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The locales are compared by culture name through ToString, not by object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the schema and data from the serialization stream.
        ''' InitVars then binds the column fields to the restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the column field as it stands. It is Nothing if the schema has not been built or
        ''' bound yet. The other column properties below behave the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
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
        
        ''' <summary>
        ''' Shortcut for Rows.Count. Browsable(false) hides it from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position and casts the result to the typed row. An index outside 0 to
        ''' Count minus 1 throws instead of returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoCshFundViewRow
            Get
                Return CType(Me.Rows(index),FoCshFundViewRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised for this table's rows before a change is committed, carrying the typed row and
        ''' the change action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoCshFundViewRowChanging As FoCshFundViewRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
