' Holds part of a typed ADO.NET DataSet: the ReverseRepoREListingData table's row API, schema
' checks, event forwarding and XML schema provider, then the fields, constructors and column
' accessors of the sp_RPTMSTTRNDetails table. For a new table, InitClass builds the columns and
' constraints. Clone and the deserializing constructor instead call InitVars, which looks up the
' existing columns by name and stores them in the typed fields, so the names in both methods must
' match. Rows come from NewRow, which the base class sends to NewRowFromBuilder, so each row is
' the typed row class. DataTable row notifications are re-raised as typed events only when a
' handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_WelneRio
    
    Partial Public Class DsProBndBo
        Inherits DataSet
        
        Partial Public Class ReverseRepoREListingDataDataTable
            Inherits TypedTableBase(Of ReverseRepoREListingDataRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the row's state changes. The handler gets the typed
            ''' row and the same DataRowAction the base event carried.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ReverseRepoREListingDataRowDeleting As ReverseRepoREListingDataRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the deletion. At that point the row's current values
            ''' can no longer be read through the normal indexer.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ReverseRepoREListingDataRowDeleted As ReverseRepoREListingDataRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was already built, normally one from NewReverseRepoREListingDataRow.
            ''' Rows.Add applies the null, length and unique rules from InitClass, and it rejects a
            ''' row that belongs to another table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddReverseRepoREListingDataRow(ByVal row As ReverseRepoREListingDataRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddReverseRepoREListingDataRow(ByVal qEventTrxID As String, ByVal qCPCode As String, ByVal SettCurrency As String, ByVal Rate As Double, ByVal Amount As Decimal, ByVal MaturityDate As Date, ByVal TotalCollateralValue As Decimal, ByVal TotalNetMarginValue As Decimal, ByVal qFacilityID As String, ByVal NewMarketValue As Double, ByVal Threshold As Double) As ReverseRepoREListingDataRow
                Dim rowReverseRepoREListingDataRow As ReverseRepoREListingDataRow = CType(Me.NewRow,ReverseRepoREListingDataRow)
                ' Position decides the column. Rate is the fourth value, so it lands in column
                ' index 3, which InitClass created fourth. Reordering the columns would shift
                ' values or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qCPCode, SettCurrency, Rate, Amount, MaturityDate, TotalCollateralValue, TotalNetMarginValue, qFacilityID, NewMarketValue, Threshold}
                ' Each value is converted to its column's type here. The length and null rules are
                ' enforced by the time the row is added on the next line, so a bad value throws
                ' and the row never enters the table.
                rowReverseRepoREListingDataRow.ItemArray = columnValuesArray
                ' Throws a constraint exception when another row already has the same qEventTrxID.
                ' In that case nothing is added.
                Me.Rows.Add(rowReverseRepoREListingDataRow)
                Return rowReverseRepoREListingDataRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As ReverseRepoREListingDataRow
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),ReverseRepoREListingDataRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As ReverseRepoREListingDataDataTable = CType(MyBase.Clone,ReverseRepoREListingDataDataTable)
                ' The clone gets its own column objects. InitVars stores them in the typed fields
                ' so the clone's accessors refer to the clone's columns, not to stale objects.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New ReverseRepoREListingDataDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnRate = MyBase.Columns("Rate")
                Me.columnAmount = MyBase.Columns("Amount")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnTotalCollateralValue = MyBase.Columns("TotalCollateralValue")
                Me.columnTotalNetMarginValue = MyBase.Columns("TotalNetMarginValue")
                Me.columnqFacilityID = MyBase.Columns("qFacilityID")
                Me.columnNewMarketValue = MyBase.Columns("NewMarketValue")
                Me.columnThreshold = MyBase.Columns("Threshold")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The Nothing third argument means the column has no expression, so it holds
                ' stored values. MappingType.Element writes the column as a child element when the
                ' table is serialized to XML.
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnRate = New DataColumn("Rate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRate)
                Me.columnAmount = New DataColumn("Amount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnTotalCollateralValue = New DataColumn("TotalCollateralValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalCollateralValue)
                Me.columnTotalNetMarginValue = New DataColumn("TotalNetMarginValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalNetMarginValue)
                Me.columnqFacilityID = New DataColumn("qFacilityID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFacilityID)
                Me.columnNewMarketValue = New DataColumn("NewMarketValue", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNewMarketValue)
                Me.columnThreshold = New DataColumn("Threshold", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnThreshold)
                ' The True argument makes this unique constraint the table's PrimaryKey.
                ' FindByqEventTrxID depends on that, because Rows.Find needs a primary key.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
                ' Together with AllowDBNull false, every row must have a distinct, non-null
                ' qEventTrxID. Setting Unique restates what Constraint1 already enforces.
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' Length limits in characters are qEventTrxID 19, qCPCode 20, SettCurrency 3 and
                ' qFacilityID 26. Longer strings are rejected.
                Me.columnqEventTrxID.MaxLength = 19
                ' Only qEventTrxID, qCPCode, SettCurrency and MaturityDate are marked non-null.
                ' The other columns keep the default and accept DBNull, so readers of Rate, Amount
                ' or the totals must allow for missing values.
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                ' Rate, Amount and NewMarketValue are ReadOnly. Once a row is in the table, these
                ' values cannot be changed through the row, so they must be set while the row is
                ' still detached, as AddReverseRepoREListingDataRow does.
                Me.columnRate.ReadOnly = true
                Me.columnAmount.ReadOnly = true
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqFacilityID.MaxLength = 26
                Me.columnNewMarketValue.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewReverseRepoREListingDataRow() As ReverseRepoREListingDataRow
                Return CType(Me.NewRow,ReverseRepoREListingDataRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New ReverseRepoREListingDataRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(ReverseRepoREListingDataRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.ReverseRepoREListingDataRowChangedEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoREListingDataRowChanged(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.ReverseRepoREListingDataRowChangingEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoREListingDataRowChanging(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.ReverseRepoREListingDataRowDeletedEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoREListingDataRowDeleted(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.ReverseRepoREListingDataRowDeletingEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoREListingDataRowDeleting(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveReverseRepoREListingDataRow(ByVal row As ReverseRepoREListingDataRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' The DsProBndBo instance exists only to supply its Namespace and its serializable
                ' schema. It holds no data.
                Dim ds As DsProBndBo = New DsProBndBo()
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' with lax validation, so an inline schema can appear before the data.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one element from the DataSet diffgram
                ' namespace: MinOccurs is 1 and MaxOccurs keeps its default of 1. Validation is
                ' lax.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue makes the attribute constant in the serialized form, tying it to the
                ' DataSet's namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "ReverseRepoREListingDataDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas for this target namespace, each one is compared
                ' byte for byte with ours, so an identical schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Our schema is serialized once into s1. Each candidate is written into
                        ' s2, which SetLength(0) empties first so bytes from an earlier, longer
                        ' candidate do not remain.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length check serves as a cheap filter; the bytes are compared only
                            ' when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first byte that
                                ' differs or at the end. For example, two 500-byte streams that
                                ' differ at index 120 stop with s1.Position at 121, not 500, so
                                ' they do not count as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The method
                                ' returns without adding, because an identical schema is already
                                ' registered.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for this namespace, or none of them matched byte
                ' for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_RPTMSTTRNDetailsDataTable
            Inherits TypedTableBase(Of sp_RPTMSTTRNDetailsRow)
            
            ''' <summary>
            ''' These fields back the column accessors below. Each must point at a column in this
            ''' table's own collection, which is why the deserializing constructor assigns them
            ''' through InitVars.
            ''' </summary>
            Private columnqMasterID As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnInvType As DataColumn
            
            Private columnBondDesc As DataColumn
            
            Private columnIslamic As DataColumn
            
            Private columnAssetClass As DataColumn
            
            Private columnMTDUnrealisedGnL As DataColumn
            
            Private columnMTDUnrealisedFxGnL As DataColumn
            
            Private columnMTDUnrealisedAmortAccre As DataColumn
            
            Private columnMTDAccruedInterest As DataColumn
            
            Private columnMTDECL As DataColumn
            
            Private columnMTDRealisedGnL As DataColumn
            
            Private columnMTDRealisedFXGnL As DataColumn
            
            Private columnMTDRealisedAmortAccre As DataColumn
            
            Private columnMTDRealisedAccInt As DataColumn
            
            Private columnYTDUnrealisedAmortAccre As DataColumn
            
            Private columnYTDAccruedInterest As DataColumn
            
            Private columnPurchaseDate As DataColumn
            
            Private columnPurchaseYTM As DataColumn
            
            Private columnCoupon As DataColumn
            
            Private columnPriceCurr As DataColumn
            
            Private columnRating As DataColumn
            
            Private columnRatingAgency As DataColumn
            
            Private columnSectorName As DataColumn
            
            Private columnACCDesc As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnAmortAccreation As DataColumn
            
            Private columnUnrealisedGainsExchg As DataColumn
            
            Private columnUnrealisedGainsStock As DataColumn
            
            Private columnLastMarketValue As DataColumn
            
            Private columnAccruedInterest As DataColumn
            
            Private columnLastYearAccrInt As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_RPTMSTTRNDetails"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source DataSet's values. Otherwise they stay unset here, and this table takes
                ' them from whatever DataSet it later joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two culture objects with the same
                ' name count as equal.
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
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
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
            Public ReadOnly Property InvTypeColumn() As DataColumn
                Get
                    Return Me.columnInvType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BondDescColumn() As DataColumn
                Get
                    Return Me.columnBondDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicColumn() As DataColumn
                Get
                    Return Me.columnIslamic
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AssetClassColumn() As DataColumn
                Get
                    Return Me.columnAssetClass
                End Get
            End Property
            
            ''' <summary>
            ''' The MTD and YTD accessors follow the same pattern. Passing these column objects to a
            ''' row's indexer reads the value directly, without looking the column up by name each
            ''' time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDUnrealisedGnLColumn() As DataColumn
                Get
                    Return Me.columnMTDUnrealisedGnL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDUnrealisedFxGnLColumn() As DataColumn
                Get
                    Return Me.columnMTDUnrealisedFxGnL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDUnrealisedAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnMTDUnrealisedAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDAccruedInterestColumn() As DataColumn
                Get
                    Return Me.columnMTDAccruedInterest
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDECLColumn() As DataColumn
                Get
                    Return Me.columnMTDECL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDRealisedGnLColumn() As DataColumn
                Get
                    Return Me.columnMTDRealisedGnL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDRealisedFXGnLColumn() As DataColumn
                Get
                    Return Me.columnMTDRealisedFXGnL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDRealisedAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnMTDRealisedAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDRealisedAccIntColumn() As DataColumn
                Get
                    Return Me.columnMTDRealisedAccInt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property YTDUnrealisedAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnYTDUnrealisedAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property YTDAccruedInterestColumn() As DataColumn
                Get
                    Return Me.columnYTDAccruedInterest
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CouponColumn() As DataColumn
                Get
                    Return Me.columnCoupon
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatingColumn() As DataColumn
                Get
                    Return Me.columnRating
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatingAgencyColumn() As DataColumn
                Get
                    Return Me.columnRatingAgency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SectorNameColumn() As DataColumn
                Get
                    Return Me.columnSectorName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ACCDescColumn() As DataColumn
                Get
                    Return Me.columnACCDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
