' Declares part of a typed ADO.NET DataSet that holds two tables. The first table is built column
' by column in InitClass with types, a two-column primary key, null rules and length limits. Its
' row hooks re-raise each change and delete as a typed event, and GetTypedTableSchema gives XML
' serialization the schema of the whole DataSet. The second table holds a TotalUnits and
' TotalValues pair, with typed row access and adders. Its column properties read fields that
' InitVars binds by column name, so any path that makes the table without its public constructor
' (deserialization, Clone) must call InitVars before those properties are read.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pFoUTFSwitchTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of pFoUTFSwitchTrnRow)
        
        ''' <summary>
        ''' Builds the switch-transaction schema in a fixed order: every column is created and added
        ''' first, then the key constraint is added, then the per-column null and length rules are
        ''' set. The order in which columns are added is their ordinal order, which is the order any
        ''' ItemArray for this table must follow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqUTFTrnID = New Global.System.Data.DataColumn("qUTFTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFTrnID)
            Me.columnqUTFOrderID = New Global.System.Data.DataColumn("qUTFOrderID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFOrderID)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnTranUnit = New Global.System.Data.DataColumn("TranUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranUnit)
            Me.columnGrossProceed = New Global.System.Data.DataColumn("GrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossProceed)
            Me.columnUpfrontCharge = New Global.System.Data.DataColumn("UpfrontCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontCharge)
            Me.columnUpfrontRate = New Global.System.Data.DataColumn("UpfrontRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontRate)
            Me.columnNetProceed = New Global.System.Data.DataColumn("NetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetProceed)
            Me.columnSwitchFee = New Global.System.Data.DataColumn("SwitchFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSwitchFee)
            Me.columnBaseCommAmt = New Global.System.Data.DataColumn("BaseCommAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCommAmt)
            Me.columnBaseCommRate = New Global.System.Data.DataColumn("BaseCommRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCommRate)
            Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateSF)
            Me.columnFullRedemption = New Global.System.Data.DataColumn("FullRedemption", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullRedemption)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnUploaded = New Global.System.Data.DataColumn("Uploaded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploaded)
            Me.columnStatusDesc = New Global.System.Data.DataColumn("StatusDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusDesc)
            Me.columnqUTFGroupID = New Global.System.Data.DataColumn("qUTFGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFGroupID)
            ' The True argument makes this unique constraint the table's primary key over the pair
            ' of transaction ID and order ID, so adding a second row with the same pair raises a
            ' ConstraintException. Two rows may share a transaction ID if their order IDs differ.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqUTFTrnID, Me.columnqUTFOrderID}, true))
            ' String lengths set below are enforced by DataColumn.MaxLength, so assigning a longer
            ' value raises an exception; for example a three-character qTrnCode is rejected
            ' because its limit is 2.
            Me.columnqUTFTrnID.AllowDBNull = false
            Me.columnqUTFTrnID.MaxLength = 19
            Me.columnqUTFOrderID.AllowDBNull = false
            Me.columnqUTFOrderID.MaxLength = 19
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnqAgentCode.AllowDBNull = false
            Me.columnqAgentCode.MaxLength = 15
            Me.columnTradeDate.AllowDBNull = false
            Me.columnValueDate.AllowDBNull = false
            Me.columnSettleDate.AllowDBNull = false
            Me.columnTranUnit.AllowDBNull = false
            Me.columnGrossProceed.AllowDBNull = false
            Me.columnUpfrontCharge.AllowDBNull = false
            Me.columnUpfrontRate.AllowDBNull = false
            Me.columnNetProceed.AllowDBNull = false
            Me.columnSwitchFee.AllowDBNull = false
            Me.columnBaseCommAmt.AllowDBNull = false
            Me.columnBaseCommRate.AllowDBNull = false
            Me.columnExchgRateSF.AllowDBNull = false
            Me.columnFullRedemption.AllowDBNull = false
            Me.columnRemarks.AllowDBNull = false
            ' This value is Integer.MaxValue, so Remarks has no practical length limit, but it
            ' still may not be DBNull.
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnUploaded.AllowDBNull = false
            Me.columnUploaded.MaxLength = 2
            ' StatusDesc is never marked non-null, so it is the only one of the 23 columns here
            ' that accepts DBNull; the other 22 must be given a value before a row is added.
            Me.columnStatusDesc.MaxLength = 100
            Me.columnqUTFGroupID.AllowDBNull = false
            Me.columnqUTFGroupID.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpFoUTFSwitchTrnRow() As pFoUTFSwitchTrnRow
            ' NewRow goes through NewRowFromBuilder below, so the cast succeeds. The row comes
            ' back detached and only joins the table once the caller adds it to Rows.
            Return CType(Me.NewRow,pFoUTFSwitchTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base DataTable calls this factory for every row it creates, including rows
            ' loaded from a database or XML. If it returned a plain DataRow, the casts in
            ' NewpFoUTFSwitchTrnRow and the event hooks would throw InvalidCastException.
            Return New pFoUTFSwitchTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class it holds, keeping its row bookkeeping
            ' consistent with the factory above.
            Return GetType(pFoUTFSwitchTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so handlers of the untyped RowChanged event run before
            ' handlers of the typed event raised next.
            MyBase.OnRowChanged(e)
            RaiseEvent pFoUTFSwitchTrnRowChanged(Me, New pFoUTFSwitchTrnRowChangeEvent(CType(e.Row,pFoUTFSwitchTrnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Raised before the change is committed, with the same base-then-typed order as above,
            ' so typed handlers see the row as it is before the pending edit is applied.
            RaiseEvent pFoUTFSwitchTrnRowChanging(Me, New pFoUTFSwitchTrnRowChangeEvent(CType(e.Row,pFoUTFSwitchTrnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' By the time this runs, the row is in the Deleted state, and reading its current
            ' values from a typed handler raises DeletedRowInaccessibleException.
            RaiseEvent pFoUTFSwitchTrnRowDeleted(Me, New pFoUTFSwitchTrnRowChangeEvent(CType(e.Row,pFoUTFSwitchTrnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pFoUTFSwitchTrnRowDeleting(Me, New pFoUTFSwitchTrnRowChangeEvent(CType(e.Row,pFoUTFSwitchTrnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepFoUTFSwitchTrnRow(ByVal row As pFoUTFSwitchTrnRow)
            ' Rows.Remove removes the row outright rather than marking it Deleted. A row removed
            ' this way leaves no pending delete for a later update to send.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type that XmlSerializer uses for this table. The type is a
            ' sequence with an open slot for inline schema content and a required diffgram slot,
            ' plus two fixed attributes naming the DataSet namespace and this table type. As a
            ' side effect it adds the whole DataSet's schema to xs unless a matching copy is
            ' already there.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProUTFFo = New DsProUTFFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the XML Schema namespace slot
            ' optional and unbounded. Lax processing validates that content only where a matching
            ' schema is known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram slot must appear at least once, which matches how a DataSet writes its
            ' rows and their change state.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A throwaway DataSet instance supplies the namespace value and, further down, the
            ' serializable schema. Both come from the DataSet class itself, so every call produces
            ' the same values.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pFoUTFSwitchTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for the same target namespace, each one is compared
            ' with this DataSet's schema through its serialized bytes rather than through object
            ' identity.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1. Each candidate schema then
                    ' reuses s2, which SetLength(0) empties before each write.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates whose serialized length differs from s1 are skipped without
                        ' any byte scan.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together and stops at the first pair of bytes
                            ' read that differ, or once s1 reaches its end.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A scan that leaves s1 at its end returns the type at once, so xs.Add
                            ' is never reached and the schema set gains no copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this namespace or no candidate passed the
            ' comparison. Adding the schema here lets the typed table type resolve against the
            ' DataSet schema.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_UTFGetCurrentUnitnValueForRedeemptionDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_UTFGetCurrentUnitnValueForRedeemptionRow)
        
        ''' <summary>
        ''' Public construction sets the table name before InitClass runs, and InitClass runs
        ''' between BeginInit and EndInit, so column setup is applied as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_UTFGetCurrentUnitnValueForRedeemption"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing table, which must belong to a DataSet, because
        ''' table.DataSet is read without a check. CaseSensitive, Locale and Namespace are copied
        ''' only where the source table overrides its DataSet's value, so unchanged ones keep
        ''' following whichever DataSet this table joins.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names via ToString, so two distinct
            ' CultureInfo objects for the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, since they have no
            ' DataSet-level value to inherit.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when the table is deserialized. The base constructor restores the columns from
        ''' info, and InitVars then binds the typed column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalUnitsColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the field that InitVars fills by looking up the column by name, so the
                ' value is Nothing if no column named TotalUnits exists.
                Return Me.columnTotalUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalValuesColumn() As Global.System.Data.DataColumn
            Get
                ' Same binding as TotalUnitsColumn, for the column named TotalValues.
                Return Me.columnTotalValues
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Browsable(false) hides this count from designer property grids. The value is
                ' Rows.Count, which still includes rows marked Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UTFGetCurrentUnitnValueForRedeemptionRow
            Get
                ' Index checking is left to Rows, so an out-of-range index raises the exception
                ' from the base collection rather than returning Nothing.
                Return CType(Me.Rows(index),sp_UTFGetCurrentUnitnValueForRedeemptionRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events are declared here for this table's row changes and deletions.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetCurrentUnitnValueForRedeemptionRowChanging As sp_UTFGetCurrentUnitnValueForRedeemptionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetCurrentUnitnValueForRedeemptionRowChanged As sp_UTFGetCurrentUnitnValueForRedeemptionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetCurrentUnitnValueForRedeemptionRowDeleting As sp_UTFGetCurrentUnitnValueForRedeemptionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetCurrentUnitnValueForRedeemptionRowDeleted As sp_UTFGetCurrentUnitnValueForRedeemptionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_UTFGetCurrentUnitnValueForRedeemptionRow(ByVal row As sp_UTFGetCurrentUnitnValueForRedeemptionRow)
            ' The row must come from this table's NewRow and must not already belong to a table;
            ' otherwise Rows.Add throws.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_UTFGetCurrentUnitnValueForRedeemptionRow(ByVal TotalUnits As Decimal, ByVal TotalValues As Double) As sp_UTFGetCurrentUnitnValueForRedeemptionRow
            ' Builds a detached row, fills it through ItemArray in column ordinal order, then adds
            ' it. For example, passing 100.5D and 2010.0 gives a row whose TotalUnits is 100.5 and
            ' TotalValues is 2010.0.
            Dim rowsp_UTFGetCurrentUnitnValueForRedeemptionRow As sp_UTFGetCurrentUnitnValueForRedeemptionRow = CType(Me.NewRow,sp_UTFGetCurrentUnitnValueForRedeemptionRow)
            ' The array order must match the column order, TotalUnits then TotalValues, because
            ' ItemArray assigns by position rather than by name.
            Dim columnValuesArray() As Object = New Object() {TotalUnits, TotalValues}
            rowsp_UTFGetCurrentUnitnValueForRedeemptionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_UTFGetCurrentUnitnValueForRedeemptionRow)
            Return rowsp_UTFGetCurrentUnitnValueForRedeemptionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone creates the new table through CreateInstance and copies the schema but
            ' not the rows. InitVars then rebinds the clone's column fields to its own columns;
            ' without that call, the clone's TotalUnitsColumn and TotalValuesColumn would return
            ' Nothing.
            Dim cln As sp_UTFGetCurrentUnitnValueForRedeemptionDataTable = CType(MyBase.Clone,sp_UTFGetCurrentUnitnValueForRedeemptionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed class here is what lets Clone and other base-class copies
            ' produce an instance of this class, which the cast in Clone relies on.
            Return New sp_UTFGetCurrentUnitnValueForRedeemptionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Binds the fields by column name through the Columns indexer, which yields Nothing
            ' for a name that is absent instead of throwing.
            Me.columnTotalUnits = MyBase.Columns("TotalUnits")
            Me.columnTotalValues = MyBase.Columns("TotalValues")
        End Sub
        
    End Class
    
End Class
End Namespace
