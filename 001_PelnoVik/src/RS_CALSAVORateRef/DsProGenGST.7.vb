' Defines two strongly typed ADO.NET tables nested in the DsProGenGST dataset: one whose rows
' carry a date, fund, currency and account codes, rates, flags and decimal amounts, and one whose
' rows carry payee and bank details. The first table builds its twenty-four columns in InitClass,
' keeps typed references to them through InitVars, and makes its rows through NewRowFromBuilder,
' so each row it creates is an spSplitServNGSTFeeRow. Row changes and deletions pass through the
' base DataTable first and are then raised again as typed events for subscribers.
' GetTypedTableSchema supplies the XML schema used when the table is serialized, and adds the
' dataset's schema to the caller's set only when no matching one is already registered.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits DataSet
        
        Partial Public Class spSplitServNGSTFeeDataTable
            Inherits TypedTableBase(Of spSplitServNGSTFeeRow)
            
            ''' <summary>
            ''' The four events are raised from the OnRow* overrides below, after the base DataTable
            ''' has handled the change, and only when at least one handler is attached; their
            ''' arguments carry the affected row already cast to spSplitServNGSTFeeRow together with
            ''' the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spSplitServNGSTFeeRowChanging As spSplitServNGSTFeeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spSplitServNGSTFeeRowChanged As spSplitServNGSTFeeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spSplitServNGSTFeeRowDeleting As spSplitServNGSTFeeRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spSplitServNGSTFeeRowDeleted As spSplitServNGSTFeeRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspSplitServNGSTFeeRow(ByVal row As spSplitServNGSTFeeRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspSplitServNGSTFeeRow(ByVal TBDate As Date, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal GLCode As String, ByVal qSplitGL As String, ByVal qPaymentType As String, ByVal Description As String, ByVal SplitDrGL As String, ByVal SplitCrGL As String, ByVal ServDrGL As String, ByVal ServCrGL As String, ByVal GSTDrGL As String, ByVal GSTCrGL As String, ByVal GSTPmtFlag As Integer, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal GSTRate As Integer, ByVal TotalAmt As Decimal, ByVal TaxCode As String, ByVal qCPCode As String, ByVal ServAmt As Decimal, ByVal GSTAmt As Decimal, ByVal CPGSTNo As String, ByVal JournalFlag As Integer) As spSplitServNGSTFeeRow
                Dim rowspSplitServNGSTFeeRow As spSplitServNGSTFeeRow = CType(Me.NewRow,spSplitServNGSTFeeRow)
                ' Values are packed in column order: index 0 goes to TBDate, index 13 to
                ' GSTPmtFlag, and index 23, the last, to JournalFlag, matching the twenty-four
                ' Columns.Add calls in InitClass.
                Dim columnValuesArray() As Object = New Object() {TBDate, qFundCode, qCurrencyCode, GLCode, qSplitGL, qPaymentType, Description, SplitDrGL, SplitCrGL, ServDrGL, ServCrGL, GSTDrGL, GSTCrGL, GSTPmtFlag, KeyInDate, KeyInBy, GSTRate, TotalAmt, TaxCode, qCPCode, ServAmt, GSTAmt, CPGSTNo, JournalFlag}
                ' Assigning ItemArray runs every column's type and MaxLength check, so a currency
                ' code of four characters is rejected here, before the row ever reaches the table.
                rowspSplitServNGSTFeeRow.ItemArray = columnValuesArray
                ' Adding the row is what fires the RowChanging and RowChanged events, and with
                ' them the typed events of this table, with an Add action.
                Me.Rows.Add(rowspSplitServNGSTFeeRow)
                Return rowspSplitServNGSTFeeRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the new table through CreateInstance and copies the schema
                ' into it, so its result can be cast to this type.
                Dim cln As spSplitServNGSTFeeDataTable = CType(MyBase.Clone,spSplitServNGSTFeeDataTable)
                ' Re-reads the column references by name so the typed column fields of the clone
                ' point at the clone's own columns, not at this table's.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Called by the base class whenever it needs a fresh table of the same kind, for
                ' example from Clone; returning the typed class here keeps clones typed.
                Return New spSplitServNGSTFeeDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnTBDate = MyBase.Columns("TBDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnGLCode = MyBase.Columns("GLCode")
                Me.columnqSplitGL = MyBase.Columns("qSplitGL")
                Me.columnqPaymentType = MyBase.Columns("qPaymentType")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnSplitDrGL = MyBase.Columns("SplitDrGL")
                Me.columnSplitCrGL = MyBase.Columns("SplitCrGL")
                Me.columnServDrGL = MyBase.Columns("ServDrGL")
                Me.columnServCrGL = MyBase.Columns("ServCrGL")
                Me.columnGSTDrGL = MyBase.Columns("GSTDrGL")
                Me.columnGSTCrGL = MyBase.Columns("GSTCrGL")
                Me.columnGSTPmtFlag = MyBase.Columns("GSTPmtFlag")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnGSTRate = MyBase.Columns("GSTRate")
                Me.columnTotalAmt = MyBase.Columns("TotalAmt")
                Me.columnTaxCode = MyBase.Columns("TaxCode")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnServAmt = MyBase.Columns("ServAmt")
                Me.columnGSTAmt = MyBase.Columns("GSTAmt")
                Me.columnCPGSTNo = MyBase.Columns("CPGSTNo")
                Me.columnJournalFlag = MyBase.Columns("JournalFlag")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnTBDate = New DataColumn("TBDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTBDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnGLCode = New DataColumn("GLCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGLCode)
                Me.columnqSplitGL = New DataColumn("qSplitGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSplitGL)
                Me.columnqPaymentType = New DataColumn("qPaymentType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPaymentType)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnSplitDrGL = New DataColumn("SplitDrGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSplitDrGL)
                Me.columnSplitCrGL = New DataColumn("SplitCrGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSplitCrGL)
                Me.columnServDrGL = New DataColumn("ServDrGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnServDrGL)
                Me.columnServCrGL = New DataColumn("ServCrGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnServCrGL)
                Me.columnGSTDrGL = New DataColumn("GSTDrGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTDrGL)
                Me.columnGSTCrGL = New DataColumn("GSTCrGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTCrGL)
                Me.columnGSTPmtFlag = New DataColumn("GSTPmtFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTPmtFlag)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnGSTRate = New DataColumn("GSTRate", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTRate)
                Me.columnTotalAmt = New DataColumn("TotalAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalAmt)
                Me.columnTaxCode = New DataColumn("TaxCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxCode)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnServAmt = New DataColumn("ServAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnServAmt)
                Me.columnGSTAmt = New DataColumn("GSTAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTAmt)
                Me.columnCPGSTNo = New DataColumn("CPGSTNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCPGSTNo)
                Me.columnJournalFlag = New DataColumn("JournalFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJournalFlag)
                ' TBDate, qFundCode, qCurrencyCode and GLCode are the only columns that refuse
                ' DBNull; a row left without any of them is rejected when it is added or ended.
                Me.columnTBDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' MaxLength limits are counted in characters: up to 15 for the fund code, 3 for
                ' the currency code and 30 for GLCode, while the split, service and GST account
                ' codes below allow 6 each.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnGLCode.AllowDBNull = false
                Me.columnGLCode.MaxLength = 30
                Me.columnqSplitGL.MaxLength = 6
                Me.columnqPaymentType.MaxLength = 5
                Me.columnDescription.MaxLength = 500
                Me.columnSplitDrGL.MaxLength = 6
                Me.columnSplitCrGL.MaxLength = 6
                Me.columnServDrGL.MaxLength = 6
                Me.columnServCrGL.MaxLength = 6
                Me.columnGSTDrGL.MaxLength = 6
                Me.columnGSTCrGL.MaxLength = 6
                Me.columnKeyInBy.MaxLength = 20
                ' GSTRate, TotalAmt, qCPCode, ServAmt, GSTAmt, CPGSTNo and JournalFlag are marked
                ' read-only, so code that edits rows already in the table must leave these columns
                ' unchanged or it gets a ReadOnlyException.
                Me.columnGSTRate.ReadOnly = true
                Me.columnTotalAmt.ReadOnly = true
                Me.columnTaxCode.MaxLength = 10
                Me.columnqCPCode.ReadOnly = true
                Me.columnqCPCode.MaxLength = 20
                Me.columnServAmt.ReadOnly = true
                Me.columnGSTAmt.ReadOnly = true
                Me.columnCPGSTNo.ReadOnly = true
                Me.columnCPGSTNo.MaxLength = 50
                Me.columnJournalFlag.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspSplitServNGSTFeeRow() As spSplitServNGSTFeeRow
                ' NewRow returns a detached row that has the table's columns and defaults but is
                ' not yet in Rows; it still has to go through AddspSplitServNGSTFeeRow before it
                ' is stored.
                Return CType(Me.NewRow,spSplitServNGSTFeeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow calls this hook, so every row created for this table is the typed row
                ' class, and the CType casts in this class depend on it.
                Return New spSplitServNGSTFeeRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base table so that internal row arrays and
                ' the typed collection inherited from TypedTableBase use the same type.
                Return GetType(spSplitServNGSTFeeRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so the table's own RowChanged listeners always see
                ' the change before the typed subscribers do.
                MyBase.OnRowChanged(e)
                ' The hidden backing field of the event is Nothing while no handler is attached,
                ' and checking it avoids building the event arguments when nobody is listening.
                If (Not (Me.spSplitServNGSTFeeRowChangedEvent) Is Nothing) Then
                    RaiseEvent spSplitServNGSTFeeRowChanged(Me, New spSplitServNGSTFeeRowChangeEvent(CType(e.Row,spSplitServNGSTFeeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Changing fires before the change is committed, so an exception thrown by a typed
                ' subscriber here stops the edit or the add.
                MyBase.OnRowChanging(e)
                If (Not (Me.spSplitServNGSTFeeRowChangingEvent) Is Nothing) Then
                    RaiseEvent spSplitServNGSTFeeRowChanging(Me, New spSplitServNGSTFeeRowChangeEvent(CType(e.Row,spSplitServNGSTFeeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time Deleted fires the row's state is Deleted, and reading its current
                ' column values from a subscriber throws; original values remain readable.
                MyBase.OnRowDeleted(e)
                If (Not (Me.spSplitServNGSTFeeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spSplitServNGSTFeeRowDeleted(Me, New spSplitServNGSTFeeRowChangeEvent(CType(e.Row,spSplitServNGSTFeeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting fires before the row is marked Deleted, so subscribers can still read
                ' its values here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spSplitServNGSTFeeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spSplitServNGSTFeeRowDeleting(Me, New spSplitServNGSTFeeRowChangeEvent(CType(e.Row,spSplitServNGSTFeeRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespSplitServNGSTFeeRow(ByVal row As spSplitServNGSTFeeRow)
                ' Remove deletes the row and accepts the change at once, so unlike Delete it
                ' leaves no pending deletion for an adapter to send to the database.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenGST = New DsProGenGST()
                ' The first wildcard admits any number of elements from the XML Schema namespace,
                ' zero or more, and Decimal.MaxValue is how the schema classes represent an
                ' unbounded maximum.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which carries the table's rows together with their change state.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed attributes record the dataset's namespace and the table type name, so
                ' the reading side can tell which typed table the content belongs to.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spSplitServNGSTFeeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset's schema is compared with any schema already registered for the same
                ' target namespace; adding a second equal schema for one namespace could make the
                ' set fail to compile.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Both schemas are written to memory streams so they can be compared as
                        ' bytes; s2 is emptied before each candidate is written so that leftover
                        ' bytes from the last one do not count.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules a candidate out at once; for equal lengths
                            ' both streams are rewound and read in step until either a byte pair
                            ' differs or the first stream runs out.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of the first stream counts as a match, and the
                                ' method returns without adding the schema again; the Finally
                                ' block still closes both streams on this early return.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema is registered for the namespace or when no registered
                ' schema matched, so in those cases the dataset's schema is added before the type
                ' is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOExpPayeeCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOExpPayeeCalsavoRow)
            
            ''' <summary>
            ''' Each column field is set by the code that builds or binds the table's columns and is
            ''' then read through the matching read-only property below.
            ''' </summary>
            Private columnqPayeeCode As DataColumn
            
            Private columnPayeeName As DataColumn
            
            Private columnBRN_ICNo As DataColumn
            
            Private columnPayeeBankAccNo As DataColumn
            
            Private columnPayeeBankAccName As DataColumn
            
            Private columnPayeeBankCPCode As DataColumn
            
            Private columnEmail As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before the column setup, and BeginInit and EndInit bracket
                ' InitClass so the columns are added as one initialization step.
                MyBase.New
                Me.TableName = "aaDORDAVIOExpPayeeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only when the source table
                ' overrides the value of its dataset; otherwise this table keeps inheriting the
                ' value from whatever dataset it joins later.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their ToString names, so two CultureInfo objects
                ' for the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns and rows from the serialized data, and
                ' InitVars then binds the typed column fields to those restored columns, which
                ' would otherwise stay Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' These properties hand out the table's column objects, for use in Select filters,
            ''' computed values or row indexers, without looking up columns by name string.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qPayeeCodeColumn() As DataColumn
                Get
                    Return Me.columnqPayeeCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayeeNameColumn() As DataColumn
                Get
                    Return Me.columnPayeeName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BRN_ICNoColumn() As DataColumn
                Get
                    Return Me.columnBRN_ICNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayeeBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnPayeeBankAccNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayeeBankAccNameColumn() As DataColumn
                Get
                    Return Me.columnPayeeBankAccName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayeeBankCPCodeColumn() As DataColumn
                Get
                    Return Me.columnPayeeBankCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailColumn() As DataColumn
                Get
                    Return Me.columnEmail
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
