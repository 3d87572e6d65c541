' Defines parts of a typed DataSet with two tables: one holding transaction rows keyed by a
' transaction and order ID pair, and one holding a single pair of unit and value totals. For the
' first table, InitClass builds the columns and their rules, and the row-event overrides pass each
' base DataTable event on as a typed event. GetTypedTableSchema gives XML serialization a schema
' type and registers the DataSet's schema in the caller's schema set only once. For the second
' table, each constructor and Clone either builds the columns or looks them up again through
' InitVars, so the typed column fields always point at the live columns.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits DataSet
    
    Partial Public Class pFoUTFSwitchTrnDataTable
        Inherits TypedTableBase(Of pFoUTFSwitchTrnRow)
        
        ''' <summary>
        ''' Builds all 23 columns, then the key constraint, then the null and length rules. The Add
        ''' order fixes each column's ordinal, so any ItemArray filled for this table must list its
        ''' values in exactly this sequence.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqUTFTrnID = New DataColumn("qUTFTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFTrnID)
            Me.columnqUTFOrderID = New DataColumn("qUTFOrderID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFOrderID)
            Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            ' The three dates are typed Date, so string input is converted on assignment and an
            ' unparsable value throws instead of being stored.
            Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            ' Amount columns are Decimal while the rate columns below are Double, so arithmetic
            ' that mixes the two converts between decimal and binary floating point and can shift
            ' the last digits.
            Me.columnTranUnit = New DataColumn("TranUnit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranUnit)
            Me.columnGrossProceed = New DataColumn("GrossProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossProceed)
            Me.columnUpfrontCharge = New DataColumn("UpfrontCharge", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontCharge)
            Me.columnUpfrontRate = New DataColumn("UpfrontRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontRate)
            Me.columnNetProceed = New DataColumn("NetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetProceed)
            Me.columnSwitchFee = New DataColumn("SwitchFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSwitchFee)
            Me.columnBaseCommAmt = New DataColumn("BaseCommAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCommAmt)
            Me.columnBaseCommRate = New DataColumn("BaseCommRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCommRate)
            Me.columnExchgRateSF = New DataColumn("ExchgRateSF", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateSF)
            Me.columnFullRedemption = New DataColumn("FullRedemption", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullRedemption)
            Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnUploaded = New DataColumn("Uploaded", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploaded)
            Me.columnStatusDesc = New DataColumn("StatusDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusDesc)
            Me.columnqUTFGroupID = New DataColumn("qUTFGroupID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFGroupID)
            ' The final True makes this composite unique constraint the table's primary key. The
            ' pair must be unique, not each column alone: ("A","1") and ("A","2") can both exist,
            ' but adding a second ("A","1") raises a ConstraintException while constraints are
            ' enforced.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqUTFTrnID, Me.columnqUTFOrderID}, true))
            ' Every column except StatusDesc rejects DBNull, so a new row must have each of these
            ' set before it can be added to the table.
            Me.columnqUTFTrnID.AllowDBNull = false
            ' Assigning a string longer than MaxLength to a column throws. With a limit of 19, a
            ' 20-character ID is rejected rather than cut short.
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
            ' Integer.MaxValue effectively removes the length limit for Remarks, but Remarks still
            ' cannot be null.
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnUploaded.AllowDBNull = false
            Me.columnUploaded.MaxLength = 2
            ' StatusDesc is the only column left nullable, so callers must check it for DBNull
            ' before reading it as a string.
            Me.columnStatusDesc.MaxLength = 100
            Me.columnqUTFGroupID.AllowDBNull = false
            Me.columnqUTFGroupID.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpFoUTFSwitchTrnRow() As pFoUTFSwitchTrnRow
            ' NewRow builds the row through NewRowFromBuilder, so this cast always succeeds. The
            ' row stays detached and its constraints are not checked until it is added to Rows.
            Return CType(Me.NewRow,pFoUTFSwitchTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this whenever it needs a row object, which is what makes every row
            ' in this table the typed row class.
            Return New pFoUTFSwitchTrnRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type to use when it allocates arrays of rows, so
            ' those arrays hold the typed row class.
            Return GetType(pFoUTFSwitchTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers see the change before
            ' typed ones. The typed event is raised only when a handler is attached, because the
            ' backing delegate field is Nothing otherwise.
            MyBase.OnRowChanged(e)
            If (Not (Me.pFoUTFSwitchTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent pFoUTFSwitchTrnRowChanged(Me, New pFoUTFSwitchTrnRowChangeEvent(CType(e.Row,pFoUTFSwitchTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Fires before the change is committed, so a handler that throws here stops the change
            ' and the row keeps its previous values.
            MyBase.OnRowChanging(e)
            If (Not (Me.pFoUTFSwitchTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent pFoUTFSwitchTrnRowChanging(Me, New pFoUTFSwitchTrnRowChangeEvent(CType(e.Row,pFoUTFSwitchTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By the time this runs the row is marked Deleted, and reading its current values from
            ' a handler throws, while its original version can still be read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pFoUTFSwitchTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent pFoUTFSwitchTrnRowDeleted(Me, New pFoUTFSwitchTrnRowChangeEvent(CType(e.Row,pFoUTFSwitchTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Runs before the delete takes effect, so handlers can still read the row's current
            ' values here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pFoUTFSwitchTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent pFoUTFSwitchTrnRowDeleting(Me, New pFoUTFSwitchTrnRowChangeEvent(CType(e.Row,pFoUTFSwitchTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepFoUTFSwitchTrnRow(ByVal row As pFoUTFSwitchTrnRow)
            ' Rows.Remove drops the row outright instead of marking it Deleted, so no pending
            ' delete remains for a later update to send.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type used for this table: an open sequence of any number of XSD
        ''' elements followed by one required diffgram element. Two fixed attributes carry the
        ''' DataSet namespace and the table type name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A fresh DataSet is created only to read its namespace and its serializable schema.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs is how XmlSchemaParticle expresses an unbounded count.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pFoUTFSwitchTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison runs only when the set already holds schemas for this target
            ' namespace. Otherwise control goes straight to adding the schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The DataSet schema is written once to s1. Each candidate is written into s2,
                    ' which is emptied with SetLength(0) first so bytes from an earlier, longer
                    ' candidate cannot remain.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths rule out a match without reading any bytes. Equal
                        ' lengths lead to a byte-by-byte walk from position 0.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the end of s1 or at the first differing byte. With
                            ' two 500-byte streams that differ at index 120, both positions stop
                            ' at 121, so the check below fails and the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already registered and the type is returned without adding
                            ' a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs on the early Return above, so both memory
                    ' streams are closed on every path out of the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no registered schema matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_UTFGetCurrentUnitnValueForRedeemptionDataTable
        Inherits TypedTableBase(Of sp_UTFGetCurrentUnitnValueForRedeemptionRow)
        
        ''' <summary>
        ''' Names the table, then builds its columns between BeginInit and EndInit, so
        ''' initialization work is held back until EndInit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_UTFGetCurrentUnitnValueForRedeemption"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the settings of an existing table into this typed table. CaseSensitive, Locale
        ''' and Namespace are copied only when they differ from the owning DataSet's values, so
        ''' inherited settings stay inherited. The source table must belong to a DataSet, because
        ''' each comparison reads table.DataSet.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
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
        ''' The base constructor restores the columns from serialized data, and InitVars then points
        ''' the typed column fields at those restored columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalUnitsColumn() As DataColumn
            Get
                ' Returns the field cached by InitVars, so it is Nothing until that lookup has
                ' run.
                Return Me.columnTotalUnits
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalValuesColumn() As DataColumn
            Get
                Return Me.columnTotalValues
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows also counts rows marked Deleted until their changes are accepted, so this
                ' can be larger than the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UTFGetCurrentUnitnValueForRedeemptionRow
            Get
                ' An index outside 0 to Count minus 1 throws, and the row is cast to the typed
                ' class without any further check.
                Return CType(Me.Rows(index),sp_UTFGetCurrentUnitnValueForRedeemptionRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised for rows of this table only, carrying the typed row and the change action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetCurrentUnitnValueForRedeemptionRowChanging As sp_UTFGetCurrentUnitnValueForRedeemptionRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetCurrentUnitnValueForRedeemptionRowChanged As sp_UTFGetCurrentUnitnValueForRedeemptionRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetCurrentUnitnValueForRedeemptionRowDeleting As sp_UTFGetCurrentUnitnValueForRedeemptionRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetCurrentUnitnValueForRedeemptionRowDeleted As sp_UTFGetCurrentUnitnValueForRedeemptionRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_UTFGetCurrentUnitnValueForRedeemptionRow(ByVal row As sp_UTFGetCurrentUnitnValueForRedeemptionRow)
            ' Adding a row that already belongs to another table, or to this one, throws instead
            ' of moving it.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_UTFGetCurrentUnitnValueForRedeemptionRow(ByVal TotalUnits As Decimal, ByVal TotalValues As Double) As sp_UTFGetCurrentUnitnValueForRedeemptionRow
            ' Values go in by column ordinal: TotalUnits first, then TotalValues. Add(1500.25D,
            ' 12003.5) yields a row with TotalUnits 1500.25 as Decimal and TotalValues 12003.5 as
            ' Double.
            Dim rowsp_UTFGetCurrentUnitnValueForRedeemptionRow As sp_UTFGetCurrentUnitnValueForRedeemptionRow = CType(Me.NewRow,sp_UTFGetCurrentUnitnValueForRedeemptionRow)
            Dim columnValuesArray() As Object = New Object() {TotalUnits, TotalValues}
            rowsp_UTFGetCurrentUnitnValueForRedeemptionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_UTFGetCurrentUnitnValueForRedeemptionRow)
            Return rowsp_UTFGetCurrentUnitnValueForRedeemptionRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the structure but not the rows, and it builds the copy through
            ' CreateInstance, so this cast holds. InitVars is then needed because the clone's
            ' column fields are still unset.
            Dim cln As sp_UTFGetCurrentUnitnValueForRedeemptionDataTable = CType(MyBase.Clone,sp_UTFGetCurrentUnitnValueForRedeemptionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets the base class create an instance of the typed table when it clones or copies.
            Return New sp_UTFGetCurrentUnitnValueForRedeemptionDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' A column lookup by name returns Nothing when no column has that name, so a table
            ' without these columns leaves the fields empty instead of throwing here.
            Me.columnTotalUnits = MyBase.Columns("TotalUnits")
            Me.columnTotalValues = MyBase.Columns("TotalValues")
        End Sub
        
    End Class
    
End Class
End Namespace
