' Holds parts of a typed DataSet: the delete notifications, row removal and XML schema hook of
' FoCTMPositionTrnDataTable, and the complete table CTMMatchedTradeRptDataTable with eighteen
' columns. The public constructor of CTMMatchedTradeRptDataTable builds every column in InitClass
' and stores each one in a private field. The serialization constructor and Clone call InitVars
' instead, which finds the columns again by name, so the names in InitClass and InitVars must stay
' the same. Rows come in through AddCTMMatchedTradeRptRow, which fills values by column position.
' GetTypedTableSchema describes the table for XML serialization and adds the DataSet schema to the
' caller's set only when no identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class FoCTMPositionTrnDataTable
            Inherits TypedTableBase(Of FoCTMPositionTrnRow)
            
            ''' <summary>
            ''' Runs the base DataTable deletion handling first, so the untyped RowDeleted event
            ''' fires before the typed FoCTMPositionTrnRowDeleted event, and then passes the same
            ''' action on with the row cast to its typed form.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The event's backing field is Nothing when no handler is attached, so this check
                ' skips creating the event-args object when nobody is listening.
                If (Not (Me.FoCTMPositionTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoCTMPositionTrnRowDeleted(Me, New FoCTMPositionTrnRowChangeEvent(CType(e.Row,FoCTMPositionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Works like OnRowDeleted but fires before the row is marked deleted, so a handler
            ''' still sees the row's current values and can throw to stop the deletion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoCTMPositionTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoCTMPositionTrnRowDeleting(Me, New FoCTMPositionTrnRowChangeEvent(CType(e.Row,FoCTMPositionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Delegates to DataRowCollection.Remove, which takes the row out of the table at once
            ''' instead of marking it Deleted, so the change is not tracked for a later update.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoCTMPositionTrnRow(ByVal row As FoCTMPositionTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Serves as the XML schema provider named in the attribute on the table classes. It
            ''' returns a complex type for the table and makes sure the whole DataSet schema is in
            ''' xs, adding it at most once when an identical copy is already present.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                ' The sequence first allows any number of elements from the XML Schema namespace,
                ' which is where an inline schema goes. It then requires one DiffGram element,
                ' which carries the row data.
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded maxOccurs, so
                ' any count of schema elements is accepted.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs of 1 with no MaxOccurs set makes exactly one DiffGram element
                ' required.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes carry fixed values, the DataSet's namespace and the table's type
                ' name, so a reader can tell which typed table the XML belongs to.
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoCTMPositionTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' ds is a throwaway instance used only to read its Namespace and its serializable
                ' schema.
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Byte comparison is needed only when xs already holds schemas under the same
                ' target namespace. Otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1, and each candidate from xs
                        ' is written into s2 and compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate, so it is emptied first. Without
                            ' this, bytes from an earlier, longer schema would stay behind and
                            ' spoil the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas with different serialized lengths cannot match, so they are
                            ' skipped without reading. Example: a 1200-byte DataSet schema against
                            ' an 1180-byte candidate goes straight to the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step until s1 is used up or a byte
                                ' differs. Example: with two 1200-byte streams that differ at byte
                                ' 300, the loop stops at position 301, which is not 1200, so that
                                ' candidate is rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every compared byte matched. The
                                ' type is returned without adding dsSchema, which keeps a
                                ' duplicate schema out of xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit, including
                        ' the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for this namespace or none of its schemas matched
                ' byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class CTMMatchedTradeRptDataTable
            Inherits TypedTableBase(Of CTMMatchedTradeRptRow)
            
            ''' <summary>
            ''' Each field below caches one column of this table. InitClass fills them when the
            ''' table is built, and InitVars fills them after deserialization or Clone. The …Column
            ''' properties return them as they are, so they are Nothing until one of those two
            ''' methods has run.
            ''' </summary>
            Private columnCPName As DataColumn
            
            Private columnSource As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnSettCurrency As DataColumn
            
            Private columnDealPrice As DataColumn
            
            Private columnAllocationQuantity As DataColumn
            
            Private columnAllocationGrossProceed As DataColumn
            
            Private columnAllocationCommission As DataColumn
            
            Private columnClearingFee As DataColumn
            
            Private columnStampDuty As DataColumn
            
            Private columnGST As DataColumn
            
            Private columnOtherFee As DataColumn
            
            Private columnAllocationNetProceed As DataColumn
            
            Private columnValidatedDate As DataColumn
            
            Private columnValidatedBy As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnSettleDate As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' TableName is set before InitClass so the table already has its name while its
                ' columns are created. BeginInit and EndInit bracket the setup so the column
                ' changes are applied as one initialization.
                MyBase.New
                Me.TableName = "CTMMatchedTradeRpt"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies the table-level settings of an existing table without copying its columns or
            ''' rows. table must belong to a DataSet, because table.DataSet is dereferenced here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's setting. Otherwise this table keeps inheriting the value
                ' from whatever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names rather than by reference.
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
            ''' The base constructor restores the columns and rows from the serialized data.
            ''' InitVars then binds the typed fields to those restored columns, because InitClass is
            ''' not run on this path.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each …Column property hands out the cached DataColumn, for example for Select
            ''' expressions or binding. It is only as current as the last InitClass or InitVars
            ''' call.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CPNameColumn() As DataColumn
                Get
                    Return Me.columnCPName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SourceColumn() As DataColumn
                Get
                    Return Me.columnSource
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
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealPriceColumn() As DataColumn
                Get
                    Return Me.columnDealPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AllocationQuantityColumn() As DataColumn
                Get
                    Return Me.columnAllocationQuantity
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AllocationGrossProceedColumn() As DataColumn
                Get
                    Return Me.columnAllocationGrossProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AllocationCommissionColumn() As DataColumn
                Get
                    Return Me.columnAllocationCommission
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClearingFeeColumn() As DataColumn
                Get
                    Return Me.columnClearingFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StampDutyColumn() As DataColumn
                Get
                    Return Me.columnStampDuty
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTColumn() As DataColumn
                Get
                    Return Me.columnGST
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherFeeColumn() As DataColumn
                Get
                    Return Me.columnOtherFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AllocationNetProceedColumn() As DataColumn
                Get
                    Return Me.columnAllocationNetProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValidatedDateColumn() As DataColumn
                Get
                    Return Me.columnValidatedDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValidatedByColumn() As DataColumn
                Get
                    Return Me.columnValidatedBy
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
            Public ReadOnly Property SettleDateColumn() As DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            ''' <summary>
            ''' Equals Rows.Count and includes rows marked Deleted that are still in the collection.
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
            ''' Looks up the row by position in Rows and casts it. An index outside 0 to Count minus
            ''' 1 fails in the underlying row collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As CTMMatchedTradeRptRow
                Get
                    Return CType(Me.Rows(index),CTMMatchedTradeRptRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events use the typed handler. In FoCTMPositionTrnDataTable above, the
            ''' matching delete events are raised from the OnRowDeleting and OnRowDeleted overrides
            ''' after the base call.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event CTMMatchedTradeRptRowChanging As CTMMatchedTradeRptRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event CTMMatchedTradeRptRowChanged As CTMMatchedTradeRptRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event CTMMatchedTradeRptRowDeleting As CTMMatchedTradeRptRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event CTMMatchedTradeRptRowDeleted As CTMMatchedTradeRptRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewCTMMatchedTradeRptRow. DataRowCollection.Add rejects a
            ''' row that already belongs to a table or that was created by another table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddCTMMatchedTradeRptRow(ByVal row As CTMMatchedTradeRptRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and attaches a row in one call. The arguments are placed by position, so
            ''' their order must match the column order in InitClass. Example: the fifteenth
            ''' argument lands in ValidatedDate and the seventeenth in TradeDate, so swapping
            ''' TradeDate and SettleDate in a call silently swaps the two stored dates.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddCTMMatchedTradeRptRow( _
                        ByVal CPName As String,  _
                        ByVal Source As String,  _
                        ByVal qStockCode As String,  _
                        ByVal StockName As String,  _
                        ByVal SettCurrency As String,  _
                        ByVal DealPrice As Double,  _
                        ByVal AllocationQuantity As Decimal,  _
                        ByVal AllocationGrossProceed As Decimal,  _
                        ByVal AllocationCommission As Decimal,  _
                        ByVal ClearingFee As Decimal,  _
                        ByVal StampDuty As Decimal,  _
                        ByVal GST As Decimal,  _
                        ByVal OtherFee As Decimal,  _
                        ByVal AllocationNetProceed As Decimal,  _
                        ByVal ValidatedDate As Date,  _
                        ByVal ValidatedBy As String,  _
                        ByVal TradeDate As Date,  _
                        ByVal SettleDate As Date) As CTMMatchedTradeRptRow
                Dim rowCTMMatchedTradeRptRow As CTMMatchedTradeRptRow = CType(Me.NewRow,CTMMatchedTradeRptRow)
                ' DealPrice is stored as Double, while the quantity and every money amount are
                ' stored as Decimal, matching the column types set in InitClass.
                Dim columnValuesArray() As Object = New Object() {CPName, Source, qStockCode, StockName, SettCurrency, DealPrice, AllocationQuantity, AllocationGrossProceed, AllocationCommission, ClearingFee, StampDuty, GST, OtherFee, AllocationNetProceed, ValidatedDate, ValidatedBy, TradeDate, SettleDate}
                ' Values are set while the row is still detached and before Rows.Add. Every column
                ' of this table is read-only, so this is the point where values are supplied.
                rowCTMMatchedTradeRptRow.ItemArray = columnValuesArray
                ' Adding the row raises the table's row-change notifications and can fail if a
                ' string exceeds its column's MaxLength.
                Me.Rows.Add(rowCTMMatchedTradeRptRow)
                Return rowCTMMatchedTradeRptRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the column structure into an instance made by CreateInstance.
            ''' InitVars then points the clone's typed fields at the columns the clone actually
            ''' holds, found by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As CTMMatchedTradeRptDataTable = CType(MyBase.Clone,CTMMatchedTradeRptDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls this when it needs a new empty table, for example in Clone, so
            ''' copies keep this typed class instead of a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New CTMMatchedTradeRptDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name. DataColumnCollection returns Nothing for a name it
            ''' does not find, so a column renamed in InitClass but not here leaves its field
            ''' Nothing without any error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnCPName = Me.Columns("CPName")
                Me.columnSource = Me.Columns("Source")
                Me.columnqStockCode = Me.Columns("qStockCode")
                Me.columnStockName = Me.Columns("StockName")
                Me.columnSettCurrency = Me.Columns("SettCurrency")
                Me.columnDealPrice = Me.Columns("DealPrice")
                Me.columnAllocationQuantity = Me.Columns("AllocationQuantity")
                Me.columnAllocationGrossProceed = Me.Columns("AllocationGrossProceed")
                Me.columnAllocationCommission = Me.Columns("AllocationCommission")
                Me.columnClearingFee = Me.Columns("ClearingFee")
                Me.columnStampDuty = Me.Columns("StampDuty")
                Me.columnGST = Me.Columns("GST")
                Me.columnOtherFee = Me.Columns("OtherFee")
                Me.columnAllocationNetProceed = Me.Columns("AllocationNetProceed")
                Me.columnValidatedDate = Me.Columns("ValidatedDate")
                Me.columnValidatedBy = Me.Columns("ValidatedBy")
                Me.columnTradeDate = Me.Columns("TradeDate")
                Me.columnSettleDate = Me.Columns("SettleDate")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column uses MappingType.Element, so its value is written as a child element
                ' in XML. The Nothing argument means it has no computed expression. The order in
                ' which the columns are added here sets the ItemArray order used by
                ' AddCTMMatchedTradeRptRow.
                Me.columnCPName = New DataColumn("CPName", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnCPName)
                Me.columnSource = New DataColumn("Source", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnSource)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnqStockCode)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnStockName)
                Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnSettCurrency)
                ' DealPrice is the only Double column. The quantity and the money columns after it
                ' are Decimal.
                Me.columnDealPrice = New DataColumn("DealPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnDealPrice)
                Me.columnAllocationQuantity = New DataColumn("AllocationQuantity", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnAllocationQuantity)
                Me.columnAllocationGrossProceed = New DataColumn("AllocationGrossProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnAllocationGrossProceed)
                Me.columnAllocationCommission = New DataColumn("AllocationCommission", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnAllocationCommission)
                Me.columnClearingFee = New DataColumn("ClearingFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnClearingFee)
                Me.columnStampDuty = New DataColumn("StampDuty", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnStampDuty)
                Me.columnGST = New DataColumn("GST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnGST)
                Me.columnOtherFee = New DataColumn("OtherFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnOtherFee)
                Me.columnAllocationNetProceed = New DataColumn("AllocationNetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnAllocationNetProceed)
                ' ValidatedDate, TradeDate and SettleDate are Date columns. No default value is
                ' set, so they hold DBNull unless a value is supplied.
                Me.columnValidatedDate = New DataColumn("ValidatedDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnValidatedDate)
                Me.columnValidatedBy = New DataColumn("ValidatedBy", GetType(String), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnValidatedBy)
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnTradeDate)
                Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                Me.Columns.Add(Me.columnSettleDate)
                ' Every column is marked read-only, so values can be given when a row is created
                ' but not edited through the column afterwards.
                Me.columnCPName.ReadOnly = true
                ' MaxLength applies only to string columns and rejects longer values. Example:
                ' SettCurrency accepts a three-character value, and a four-character value fails
                ' when assigned. Source is limited to 8 characters and CPName to 150.
                Me.columnCPName.MaxLength = 150
                Me.columnSource.ReadOnly = true
                Me.columnSource.MaxLength = 8
                Me.columnqStockCode.ReadOnly = true
                Me.columnqStockCode.MaxLength = 50
                Me.columnStockName.ReadOnly = true
                Me.columnStockName.MaxLength = 50
                Me.columnSettCurrency.ReadOnly = true
                Me.columnSettCurrency.MaxLength = 3
                Me.columnDealPrice.ReadOnly = true
                Me.columnAllocationQuantity.ReadOnly = true
                Me.columnAllocationGrossProceed.ReadOnly = true
                Me.columnAllocationCommission.ReadOnly = true
                Me.columnClearingFee.ReadOnly = true
                Me.columnStampDuty.ReadOnly = true
                Me.columnGST.ReadOnly = true
                Me.columnOtherFee.ReadOnly = true
                Me.columnAllocationNetProceed.ReadOnly = true
                Me.columnValidatedDate.ReadOnly = true
                Me.columnValidatedBy.ReadOnly = true
                ' ValidatedBy is the only string column limited to 50 characters here besides
                ' qStockCode and StockName.
                Me.columnValidatedBy.MaxLength = 50
                Me.columnTradeDate.ReadOnly = true
                Me.columnSettleDate.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached row built with this table's columns. It is not in Rows until it
            ''' is passed to AddCTMMatchedTradeRptRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewCTMMatchedTradeRptRow() As CTMMatchedTradeRptRow
                Return CType(Me.NewRow,CTMMatchedTradeRptRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
