' Typed ADO.NET tables for a cash flow report. The first table holds fourteen columns: fund and
' counterparty codes, a fund name, a print page flag and ten decimal amounts. InitClass creates
' those columns, and InitVars re-binds the typed column fields by name after cloning or
' deserialization. Rows go in through the Add overloads, and base row events are raised again as
' typed events. GetTypedTableSchema describes the table for XML and adds the DataSet's schema to a
' schema set when no equal copy is already there. The second table's constructor fixes its name
' and runs its setup between BeginInit and EndInit.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_GarleNo
Partial Public Class DsProCshFo
    Inherits DataSet
    
    Partial Public Class sp_RptRCCashFlowDetailsDataTable
        Inherits TypedTableBase(Of sp_RptRCCashFlowDetailsRow)
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table; no columns, rows or typed
        ''' column fields are taken over here. The table passed in must belong to a DataSet, because
        ''' each comparison reads table.DataSet and a table without one throws
        ''' NullReferenceException on the first check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity is copied only when it differs from the owning DataSet's value;
            ' otherwise the new table keeps its own default.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names through ToString, so two CultureInfo
            ' objects for the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whatever the DataSet holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns a field filled by InitClass or InitVars, and it is Nothing
        ''' until one of them has run on this instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundNameColumn() As DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrintPageFlagColumn() As DataColumn
            Get
                Return Me.columnPrintPageFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AdditionalCashColumn() As DataColumn
            Get
                Return Me.columnAdditionalCash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CapitalInOutColumn() As DataColumn
            Get
                Return Me.columnCapitalInOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActualBankBalanceColumn() As DataColumn
            Get
                Return Me.columnActualBankBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLBankBalanceColumn() As DataColumn
            Get
                Return Me.columnGLBankBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EffectiveBankBalanceColumn() As DataColumn
            Get
                Return Me.columnEffectiveBankBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InflowColumn() As DataColumn
            Get
                Return Me.columnInflow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OutflowColumn() As DataColumn
            Get
                Return Me.columnOutflow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CashAvailableColumn() As DataColumn
            Get
                Return Me.columnCashAvailable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClosingBankBalanceColumn() As DataColumn
            Get
                Return Me.columnClosingBankBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalPlacementColumn() As DataColumn
            Get
                Return Me.columnTotalPlacement
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count, including rows marked Deleted that are not yet accepted;
        ''' Browsable(false) keeps it out of property grids.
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
        ''' The cast always succeeds for rows this table created, because NewRowFromBuilder makes
        ''' every row a sp_RptRCCashFlowDetailsRow. An out-of-range index throws from the Rows
        ''' collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_RptRCCashFlowDetailsRow
            Get
                Return CType(Me.Rows(index),sp_RptRCCashFlowDetailsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row must be detached and created by this table, usually through
        ''' Newsp_RptRCCashFlowDetailsRow; a row already in a table makes Rows.Add throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_RptRCCashFlowDetailsRow(ByVal row As sp_RptRCCashFlowDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The arguments map to columns by position, so their order must match the Columns.Add
        ''' order in InitClass. For example, qFundCode goes to ordinal 0, PrintPageFlag to 2 and
        ''' TotalPlacement to 13, which makes fourteen values in all.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_RptRCCashFlowDetailsRow(ByVal qFundCode As String, ByVal FundName As String, ByVal PrintPageFlag As Short, ByVal qCPCode As String, ByVal AdditionalCash As Decimal, ByVal CapitalInOut As Decimal, ByVal ActualBankBalance As Decimal, ByVal GLBankBalance As Decimal, ByVal EffectiveBankBalance As Decimal, ByVal Inflow As Decimal, ByVal Outflow As Decimal, ByVal CashAvailable As Decimal, ByVal ClosingBankBalance As Decimal, ByVal TotalPlacement As Decimal) As sp_RptRCCashFlowDetailsRow
            Dim rowsp_RptRCCashFlowDetailsRow As sp_RptRCCashFlowDetailsRow = CType(Me.NewRow,sp_RptRCCashFlowDetailsRow)
            ' FundName and qCPCode do not allow DBNull, and qFundCode, FundName and qCPCode have
            ' MaxLength limits, so a bad value here makes the Add fail.
            Dim columnValuesArray() As Object = New Object() {qFundCode, FundName, PrintPageFlag, qCPCode, AdditionalCash, CapitalInOut, ActualBankBalance, GLBankBalance, EffectiveBankBalance, Inflow, Outflow, CashAvailable, ClosingBankBalance, TotalPlacement}
            ' The row is still detached when ItemArray is set. That is why the ten read-only
            ' decimal columns can take their values here; on a row already added to the table they
            ' would throw.
            rowsp_RptRCCashFlowDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_RptRCCashFlowDetailsRow)
            Return rowsp_RptRCCashFlowDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds the copy through CreateInstance and copies the column schema.
            ' The copy's column fields must then be re-bound, or its properties would point at
            ' this table's columns.
            Dim cln As sp_RptRCCashFlowDetailsDataTable = CType(MyBase.Clone,sp_RptRCCashFlowDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base Clone and Copy logic so that copies are of this typed class rather
        ''' than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New sp_RptRCCashFlowDetailsDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name after the columns already exist, as after Clone or
        ''' deserialization. A name not found gives Nothing instead of an exception, so the names
        ''' must match those used in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnPrintPageFlag = MyBase.Columns("PrintPageFlag")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnAdditionalCash = MyBase.Columns("AdditionalCash")
            Me.columnCapitalInOut = MyBase.Columns("CapitalInOut")
            Me.columnActualBankBalance = MyBase.Columns("ActualBankBalance")
            Me.columnGLBankBalance = MyBase.Columns("GLBankBalance")
            Me.columnEffectiveBankBalance = MyBase.Columns("EffectiveBankBalance")
            Me.columnInflow = MyBase.Columns("Inflow")
            Me.columnOutflow = MyBase.Columns("Outflow")
            Me.columnCashAvailable = MyBase.Columns("CashAvailable")
            Me.columnClosingBankBalance = MyBase.Columns("ClosingBankBalance")
            Me.columnTotalPlacement = MyBase.Columns("TotalPlacement")
        End Sub
        
        ''' <summary>
        ''' Creates the fourteen columns and sets their constraints. The Columns.Add order fixes the
        ''' ordinals used by the ItemArray in the Add overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnPrintPageFlag = New DataColumn("PrintPageFlag", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintPageFlag)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnAdditionalCash = New DataColumn("AdditionalCash", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditionalCash)
            Me.columnCapitalInOut = New DataColumn("CapitalInOut", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCapitalInOut)
            Me.columnActualBankBalance = New DataColumn("ActualBankBalance", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnActualBankBalance)
            Me.columnGLBankBalance = New DataColumn("GLBankBalance", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnGLBankBalance)
            Me.columnEffectiveBankBalance = New DataColumn("EffectiveBankBalance", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnEffectiveBankBalance)
            Me.columnInflow = New DataColumn("Inflow", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnInflow)
            Me.columnOutflow = New DataColumn("Outflow", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnOutflow)
            Me.columnCashAvailable = New DataColumn("CashAvailable", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCashAvailable)
            Me.columnClosingBankBalance = New DataColumn("ClosingBankBalance", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnClosingBankBalance)
            Me.columnTotalPlacement = New DataColumn("TotalPlacement", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPlacement)
            ' qFundCode keeps the default AllowDBNull, so it may be null but is limited to 15
            ' characters. FundName, PrintPageFlag and qCPCode must always have a value.
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundName.AllowDBNull = false
            Me.columnFundName.MaxLength = 350
            Me.columnPrintPageFlag.AllowDBNull = false
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            ' The decimal amount columns are read-only. They can be filled while a row is
            ' detached, but any change after the row joins the table throws ReadOnlyException.
            Me.columnAdditionalCash.ReadOnly = true
            Me.columnCapitalInOut.ReadOnly = true
            Me.columnActualBankBalance.ReadOnly = true
            Me.columnGLBankBalance.ReadOnly = true
            Me.columnEffectiveBankBalance.ReadOnly = true
            Me.columnInflow.ReadOnly = true
            Me.columnOutflow.ReadOnly = true
            Me.columnCashAvailable.ReadOnly = true
            Me.columnClosingBankBalance.ReadOnly = true
            Me.columnTotalPlacement.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with default values. Fill it, then pass it to
        ''' Addsp_RptRCCashFlowDetailsRow to put it into the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_RptRCCashFlowDetailsRow() As sp_RptRCCashFlowDetailsRow
            Return CType(Me.NewRow,sp_RptRCCashFlowDetailsRow)
        End Function
        
        ''' <summary>
        ''' Every row that NewRow creates passes through here, which is what makes the casts in Item
        ''' and in the row event handlers safe.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New sp_RptRCCashFlowDetailsRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, so typed row arrays are created with this
        ''' type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(sp_RptRCCashFlowDetailsRow)
        End Function
        
        ''' <summary>
        ''' The base handlers run first, then the typed event. The typed event is built only when a
        ''' handler is attached, so without subscribers no extra event argument is allocated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_RptRCCashFlowDetailsRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_RptRCCashFlowDetailsRowChanged(Me, New sp_RptRCCashFlowDetailsRowChangeEvent(CType(e.Row,sp_RptRCCashFlowDetailsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change is committed. An exception from a handler propagates out of the
        ''' operation that changed the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_RptRCCashFlowDetailsRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_RptRCCashFlowDetailsRowChanging(Me, New sp_RptRCCashFlowDetailsRowChangeEvent(CType(e.Row,sp_RptRCCashFlowDetailsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is already marked Deleted here, so reading its current values from a handler
        ''' throws DeletedRowInaccessibleException; only original versions stay readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_RptRCCashFlowDetailsRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_RptRCCashFlowDetailsRowDeleted(Me, New sp_RptRCCashFlowDetailsRowChangeEvent(CType(e.Row,sp_RptRCCashFlowDetailsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row still has its current values, before it is marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_RptRCCashFlowDetailsRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_RptRCCashFlowDetailsRowDeleting(Me, New sp_RptRCCashFlowDetailsRowChangeEvent(CType(e.Row,sp_RptRCCashFlowDetailsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it Deleted, so a later adapter
        ''' update sends no delete for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_RptRCCashFlowDetailsRow(ByVal row As sp_RptRCCashFlowDetailsRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds an XML schema complex type for this table: a sequence of any XML Schema element,
        ''' zero or more times, followed by one diffgram element. The type also carries fixed
        ''' namespace and tableTypeName attributes. The DataSet's schema is added to xs unless an
        ''' equal copy is already registered under the same target namespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A new DataSet instance is created only to read its Namespace and serializable
            ' schema.
            Dim ds As DsProCshFo = New DsProCshFo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MaxOccurs set to Decimal.MaxValue stands for an unbounded count.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs is left at its default of 1, so exactly one diffgram element is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_RptRCCashFlowDetailsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Any schema already in the set under the same namespace is written out and compared
            ' byte by byte with this DataSet's schema. A different length skips the comparison for
            ' that schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' s2 is reused for each candidate schema, so it is truncated first;
                        ' otherwise the previous schema's bytes would stay in front and the
                        ' lengths would never match.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' ReadByte advances both streams together. If 1200-byte schemas differ
                            ' at byte 300, the loop stops with s1.Position at 301, which is not
                            ' 1200, so the next schema is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early return as well, so both streams are closed on every path
                    ' out of the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent from the set or no registered schema matched,
            ' so the DataSet schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GetMaxPrintPageFlagDataTable
        Inherits TypedTableBase(Of sp_GetMaxPrintPageFlagRow)
        
        ''' <summary>
        ''' The table name is fixed, and InitClass runs between BeginInit and EndInit so that the
        ''' table is in initialization mode while it is set up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_GetMaxPrintPageFlag"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
End Namespace
