' A typed DataSet class holding two strongly typed tables: one whose rows carry a stock code, a
' source number, a pass flag and a message, and one whose columns describe client transactions.
' For each table, the constructor or InitClass builds the columns, and InitVars rebinds the column
' fields by name after Clone or deserialization, so those fields stay valid on every copy. Every
' row is created through NewRow, which calls NewRowFromBuilder, so rows are always the typed row
' classes. Row change and delete notifications from the DataTable base are relayed as typed events
' after base handling. GetTypedTableSchema describes a table for XML serialization and adds the
' dataset schema to the caller's schema set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_EodPriceCheckUTFDataTable
        Inherits TypedTableBase(Of sp_EodPriceCheckUTFRow)

        ''' <summary>
        ''' Raised from OnRowDeleting after the base notification, and only when at least one
        ''' handler is attached, with the row already cast to the typed row class.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event sp_EodPriceCheckUTFRowDeleting As sp_EodPriceCheckUTFRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleted with the same typed wrapper. Handlers see the row in its
        ''' Deleted state, so reading current values from it throws.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event sp_EodPriceCheckUTFRowDeleted As sp_EodPriceCheckUTFRowChangeEventHandler

        ''' <summary>
        ''' Adds a row that must have come from this table's Newsp_EodPriceCheckUTFRow. Rows.Add
        ''' throws if the row belongs to another table or is already in this one, and it runs the
        ''' column constraints set in InitClass before the row is accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Sub Addsp_EodPriceCheckUTFRow(ByVal row As sp_EodPriceCheckUTFRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one call. The four arguments are placed by position, so their
        ''' order must match the column order created in InitClass: for ("ABC", 1, 0, "ok"),
        ''' qStockCode gets "ABC", EQTSource gets 1, PassFlag 0 and Message "ok". A code longer than
        ''' 50 characters or a message longer than 130 is rejected by MaxLength, and a missing code
        ''' fails because qStockCode disallows DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Function Addsp_EodPriceCheckUTFRow(ByVal qStockCode As String, ByVal EQTSource As Short, ByVal PassFlag As Integer, ByVal Message As String) As sp_EodPriceCheckUTFRow
            ' NewRow goes through NewRowFromBuilder below, which is why this cast to the typed row
            ' always succeeds.
            Dim rowsp_EodPriceCheckUTFRow As sp_EodPriceCheckUTFRow = CType(Me.NewRow, sp_EodPriceCheckUTFRow)
            Dim columnValuesArray() As Object = New Object() {qStockCode, EQTSource, PassFlag, Message}
            ' Assigning the whole ItemArray sets all four columns in one step on the
            ' still-detached row, before it reaches the table's read-only checks.
            rowsp_EodPriceCheckUTFRow.ItemArray = columnValuesArray
            ' Adding raises the Changing and Changed notifications with action Add, which the
            ' overrides below turn into typed events.
            Me.Rows.Add(rowsp_EodPriceCheckUTFRow)
            Return rowsp_EodPriceCheckUTFRow
        End Function

        ''' <summary>
        ''' The base Clone copies the schema into a new instance made by CreateInstance, but that
        ''' instance's column fields are not yet bound. Calling InitVars ties them to the cloned
        ''' columns; without it they would stay Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overrides Function Clone() As DataTable
            Dim cln As sp_EodPriceCheckUTFDataTable = CType(MyBase.Clone, sp_EodPriceCheckUTFDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Called by the DataTable base whenever it needs a fresh table of the same kind, such as
        ''' in Clone and Copy. Returning the typed class here is what lets Clone cast its result.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function CreateInstance() As DataTable
            Return New sp_EodPriceCheckUTFDataTable
        End Function

        ''' <summary>
        ''' Looks up each column by name and stores it in its field. DataColumnCollection returns
        ''' Nothing for an unknown name, so renaming a column in InitClass without changing the
        ''' matching string here leaves that field Nothing instead of raising an error.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub InitVars()
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnEQTSource = MyBase.Columns("EQTSource")
            Me.columnPassFlag = MyBase.Columns("PassFlag")
            Me.columnMessage = MyBase.Columns("Message")
        End Sub

        ''' <summary>
        ''' Creates the four columns in the positional order that Addsp_EodPriceCheckUTFRow's
        ''' ItemArray relies on. Constraints are applied only after all columns have been added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitClass()
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnEQTSource = New DataColumn("EQTSource", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQTSource)
            Me.columnPassFlag = New DataColumn("PassFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassFlag)
            Me.columnMessage = New DataColumn("Message", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessage)
            ' qStockCode is the only column that rejects DBNull and is limited to 50 characters.
            ' EQTSource has no constraints and accepts DBNull.
            Me.columnqStockCode.AllowDBNull = False
            Me.columnqStockCode.MaxLength = 50
            ' PassFlag and Message are read-only, so assigning either one on a row that is already
            ' in the table raises a ReadOnlyException. They are meant to be filled when the row is
            ' created or loaded.
            Me.columnPassFlag.ReadOnly = True
            Me.columnMessage.ReadOnly = True
            Me.columnMessage.MaxLength = 130
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with default values. It is not part of the table until it
        ''' is passed to Addsp_EodPriceCheckUTFRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function Newsp_EodPriceCheckUTFRow() As sp_EodPriceCheckUTFRow
            Return CType(Me.NewRow, sp_EodPriceCheckUTFRow)
        End Function

        ''' <summary>
        ''' The hook NewRow calls to construct rows, so every row this table creates is an
        ''' sp_EodPriceCheckUTFRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New sp_EodPriceCheckUTFRow(builder)
        End Function

        ''' <summary>
        ''' Reports the row class to the DataTable base so that it can work with arrays and
        ''' instances of the typed row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(sp_EodPriceCheckUTFRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_EodPriceCheckUTFRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_EodPriceCheckUTFRowChanged(Me, New sp_EodPriceCheckUTFRowChangeEvent(CType(e.Row, sp_EodPriceCheckUTFRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_EodPriceCheckUTFRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_EodPriceCheckUTFRowChanging(Me, New sp_EodPriceCheckUTFRowChangeEvent(CType(e.Row, sp_EodPriceCheckUTFRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_EodPriceCheckUTFRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_EodPriceCheckUTFRowDeleted(Me, New sp_EodPriceCheckUTFRowChangeEvent(CType(e.Row, sp_EodPriceCheckUTFRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_EodPriceCheckUTFRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_EodPriceCheckUTFRowDeleting(Me, New sp_EodPriceCheckUTFRowChangeEvent(CType(e.Row, sp_EodPriceCheckUTFRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub Removesp_EodPriceCheckUTFRow(ByVal row As sp_EodPriceCheckUTFRow)
            ' Rows.Remove deletes the row and also accepts that change, so the row leaves the
            ' collection at once and no pending deletion remains for a later update to pick up.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Acts as the XML schema provider for the table. It returns a complex type made of any
        ''' element from the XML Schema namespace followed by one diffgram element, tagged with the
        ''' dataset namespace and the table type name. As a side effect it makes sure the dataset's
        ''' own schema is present in xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance, used only to read its Namespace and serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part appear any
            ' number of times, including not at all.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with MaxOccurs left at its default of 1 requires exactly one diffgram
            ' element after the schema part. Lax processing validates it only when a matching
            ' schema is known.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attribute values let a reader check which dataset namespace and table type
            ' the payload belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_EodPriceCheckUTFDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for this target namespace, each one is serialized and
            ' compared byte by byte with the dataset schema. A match returns early so that the
            ' same schema is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once, before the loop, and reused as the
                    ' reference for every comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 before each candidate is written, so leftover
                        ' bytes from a longer earlier schema cannot take part in the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only schemas of equal serialized length are scanned. For example, 1,200
                        ' bytes against 1,180 skips straight to the next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads paired bytes until the end of s1 or the first pair that
                            ' differs. The empty loop body is intentional, since ReadByte itself
                            ' advances both streams.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as a match, so the type is
                            ' returned without adding the schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched. The dataset schema is
            ' added so that the returned type's references can be resolved.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Partial Public Class sp_ClientViewTransDataTable
        Inherits TypedTableBase(Of sp_ClientViewTransRow)

        ''' <summary>
        ''' Sets the table name before building columns. InitClass runs between BeginInit and
        ''' EndInit so that the table's initialization is held until the whole column set exists.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New()
            MyBase.New()
            Me.TableName = "sp_ClientViewTrans"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string names. A table and dataset both on en-US
            ' leave Locale unset here.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property AccDateColumn() As DataColumn
            Get
                ' Each column property returns the field bound by InitClass or InitVars, and is
                ' Nothing until one of them has run. Indexing a row by the DataColumn object
                ' avoids a name lookup on every access.
                Return Me.columnAccDate
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property qBankAccNoColumn() As DataColumn
            Get
                Return Me.columnqBankAccNo
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property OtherFeeColumn() As DataColumn
            Get
                Return Me.columnOtherFee
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property BaseCommAmtColumn() As DataColumn
            Get
                Return Me.columnBaseCommAmt
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property BaseCommRateColumn() As DataColumn
            Get
                Return Me.columnBaseCommRate
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CpgCommAmtColumn() As DataColumn
            Get
                Return Me.columnCpgCommAmt
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CpgUpFrAmtColumn() As DataColumn
            Get
                Return Me.columnCpgUpFrAmt
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CumUnitsColumn() As DataColumn
            Get
                Return Me.columnCumUnits
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property fTranRefPriceColumn() As DataColumn
            Get
                ' Like the other accessors, this exposes the column object, so callers can read
                ' its type, constraints or expression settings, not just index rows.
                Return Me.columnfTranRefPrice
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property VATColumn() As DataColumn
            Get
                Return Me.columnVAT
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property SCGrossProceedColumn() As DataColumn
            Get
                Return Me.columnSCGrossProceed
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property SCNetProceedColumn() As DataColumn
            Get
                Return Me.columnSCNetProceed
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property PayDateColumn() As DataColumn
            Get
                Return Me.columnPayDate
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ReleaseControlColumn() As DataColumn
            Get
                Return Me.columnReleaseControl
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ReversalFlagColumn() As DataColumn
            Get
                Return Me.columnReversalFlag
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property RecalcTranColumn() As DataColumn
            Get
                Return Me.columnRecalcTran
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ServiceFeeColumn() As DataColumn
            Get
                Return Me.columnServiceFee
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property SettFlagColumn() As DataColumn
            Get
                Return Me.columnSettFlag
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property PaymentRefColumn() As DataColumn
            Get
                Return Me.columnPaymentRef
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property qVoucherIDColumn() As DataColumn
            Get
                Return Me.columnqVoucherID
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property UnitFaceValueColumn() As DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property TranPriceColumn() As DataColumn
            Get
                ' Renaming a column requires updating the matching field binding as well, or this
                ' accessor returns Nothing.
                Return Me.columnTranPrice
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CostFCColumn() As DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CostSCColumn() As DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property UPFrCharAmtColumn() As DataColumn
            Get
                Return Me.columnUPFrCharAmt
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property UPFrCharRateColumn() As DataColumn
            Get
                Return Me.columnUPFrCharRate
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ValueDateColumn() As DataColumn
            Get
                Return Me.columnValueDate
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property qfundCodeColumn() As DataColumn
            Get
                Return Me.columnqfundCode
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property AgentCodeColumn() As DataColumn
            Get
                Return Me.columnAgentCode
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property qEventTrxIDColumn() As DataColumn
            Get
                Return Me.columnqEventTrxID
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ParcelIDColumn() As DataColumn
            Get
                Return Me.columnParcelID
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property SettleIDColumn() As DataColumn
            Get
                Return Me.columnSettleID
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property qEvtDeclareIDColumn() As DataColumn
            Get
                Return Me.columnqEvtDeclareID
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property qTrnCodeColumn() As DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property OriCodeColumn() As DataColumn
            Get
                ' The last of the column accessors. Adding a column to this table needs a matching
                ' field, binding and property in the same pattern.
                Return Me.columnOriCode
            End Get
        End Property

    End Class

End Class
End Namespace
