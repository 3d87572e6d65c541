' Defines two typed tables inside the DsProBndBo data set: one holds reverse repo listing rows
' keyed by a unique transaction ID, and the other starts the table that carries the
' sp_RPTMSTTRNDetails result columns. A fresh table builds its columns and rules in InitClass. A
' clone or a deserialised copy instead rebinds its column fields by name through InitVars, so both
' paths must use the same column names. Row changes go through the base DataTable hooks, which
' pass them on as typed events carrying the typed row. GetTypedTableSchema supplies the XML schema
' for serialisation and adds the data set's schema to the caller's set only when no identical copy
' is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.CodeDom.Compiler


Namespace RS_Setting
    
    Partial Public Class DsProBndBo
        Inherits DataSet
        
        Partial Public Class ReverseRepoREListingDataDataTable
            Inherits TypedTableBase(Of ReverseRepoREListingDataRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base table has handled a delete. The row it
            ''' carries is already in the Deleted state, so reading its current values throws unless
            ''' the Original version is asked for.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ReverseRepoREListingDataRowDeleted As ReverseRepoREListingDataRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table, normally from NewReverseRepoREListingDataRow.
            ''' Rows.Add throws if the row already belongs to a table, or if its qEventTrxID is null
            ''' or repeats one already present.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddReverseRepoREListingDataRow(ByVal row As ReverseRepoREListingDataRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call and returns it. Each argument maps to one column
            ''' in the same order that InitClass adds them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddReverseRepoREListingDataRow( _
                        ByVal qEventTrxID As String,  _
                        ByVal qCPCode As String,  _
                        ByVal SettCurrency As String,  _
                        ByVal Rate As Double,  _
                        ByVal Amount As Decimal,  _
                        ByVal MaturityDate As Date,  _
                        ByVal TotalCollateralValue As Decimal,  _
                        ByVal TotalNetMarginValue As Decimal,  _
                        ByVal qFacilityID As String,  _
                        ByVal NewMarketValue As Double,  _
                        ByVal Threshold As Double) As ReverseRepoREListingDataRow
                ' Values are placed by position, so this array must follow InitClass's column
                ' order: the fourth value, Rate, lands in the fourth column, Rate. Adding,
                ' removing or reordering a column without changing this array shifts every later
                ' value into the wrong column, or makes a type conversion fail.
                Dim rowReverseRepoREListingDataRow As ReverseRepoREListingDataRow = CType(Me.NewRow,ReverseRepoREListingDataRow)
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qCPCode, SettCurrency, Rate, Amount, MaturityDate, TotalCollateralValue, TotalNetMarginValue, qFacilityID, NewMarketValue, Threshold}
                rowReverseRepoREListingDataRow.ItemArray = columnValuesArray
                ' The unique key on qEventTrxID is enforced when the row joins the table. A
                ' duplicate ID throws here and the row stays detached.
                Me.Rows.Add(rowReverseRepoREListingDataRow)
                Return rowReverseRepoREListingDataRow
            End Function
            
            ''' <summary>
            ''' Rows.Find works only on a primary key. The true flag on Constraint1 in InitClass
            ''' makes qEventTrxID that key and its only column, which is why the key array has one
            ''' element. Find returns Nothing when no row matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As ReverseRepoREListingDataRow
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),ReverseRepoREListingDataRow)
            End Function
            
            ''' <summary>
            ''' The base Clone makes the copy through CreateInstance and gives it this table's
            ''' schema. InitVars then points the copy's column fields at the copy's own columns by
            ''' name, so the typed accessors on the clone read its own columns instead of staying
            ''' Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As ReverseRepoREListingDataDataTable = CType(MyBase.Clone,ReverseRepoREListingDataDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class uses this to create copies of the typed kind rather than a plain
            ''' DataTable. The CType in Clone depends on that; a plain table here would make the
            ''' cast fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New ReverseRepoREListingDataDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up columns that already exist, as in a clone or a deserialised copy, instead
            ''' of creating them. The indexer gives Nothing for a name it doesn't find, so each name
            ''' here must match the name used in InitClass.
            ''' </summary>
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
            
            ''' <summary>
            ''' Builds the schema of a new table. It adds the columns in the fixed order that
            ''' AddReverseRepoREListingDataRow's value array relies on, then sets the key, null and
            ''' length rules.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnRate = New DataColumn("Rate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRate)
                Me.columnAmount = New DataColumn("Amount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnTotalCollateralValue = New DataColumn("TotalCollateralValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalCollateralValue)
                Me.columnTotalNetMarginValue = New DataColumn("TotalNetMarginValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalNetMarginValue)
                Me.columnqFacilityID = New DataColumn("qFacilityID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFacilityID)
                Me.columnNewMarketValue = New DataColumn("NewMarketValue", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNewMarketValue)
                Me.columnThreshold = New DataColumn("Threshold", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnThreshold)
                ' The true argument makes Constraint1 the primary key, which FindByqEventTrxID
                ' needs. Setting Unique on the column two lines down states the same single-column
                ' rule.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' String limits: 19 characters for qEventTrxID, 20 for qCPCode, 3 for SettCurrency
                ' and 26 for qFacilityID. A longer value is rejected with an exception rather than
                ' cut short.
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                ' Rate, Amount and NewMarketValue are read-only. Their values are given when the
                ' row is built, as AddReverseRepoREListingDataRow does, and trying to change them
                ' once the row is in the table throws.
                Me.columnRate.ReadOnly = true
                Me.columnAmount.ReadOnly = true
                ' Together with qEventTrxID, qCPCode and SettCurrency, MaturityDate is one of four
                ' columns that reject DBNull. The other seven columns accept it.
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqFacilityID.MaxLength = 26
                Me.columnNewMarketValue.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's columns and default values. It belongs to
            ''' no collection until it is passed to AddReverseRepoREListingDataRow. The cast holds
            ''' because NewRow builds the row through NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewReverseRepoREListingDataRow() As ReverseRepoREListingDataRow
                Return CType(Me.NewRow,ReverseRepoREListingDataRow)
            End Function
            
            ''' <summary>
            ''' The base class creates its rows through this hook. Because of that, rows from NewRow
            ''' and Find can be cast to the typed row, and the event handlers below can cast e.Row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New ReverseRepoREListingDataRow(builder)
            End Function
            
            ''' <summary>
            ''' Gives the base class the row type to use when it creates arrays of rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(ReverseRepoREListingDataRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so the plain RowChanged event reaches its handlers
            ''' before the typed event does. The typed event is raised only when a handler is
            ''' attached, so no event object is created otherwise.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.ReverseRepoREListingDataRowChangedEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoREListingDataRowChanged(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for the notice sent before a change. An exception thrown by a typed
            ''' handler comes back out of the add or edit that started it, so a handler can stop
            ''' that change by throwing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.ReverseRepoREListingDataRowChangingEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoREListingDataRowChanging(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after Delete has taken effect. A row that was only Added is removed outright,
            ''' while an unchanged or modified row stays in Rows as Deleted until AcceptChanges.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.ReverseRepoREListingDataRowDeletedEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoREListingDataRowDeleted(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the delete takes effect, so handlers can still read the row's current
            ''' values here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.ReverseRepoREListingDataRowDeletingEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoREListingDataRowDeleting(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Unlike Delete, Remove takes the row out of Rows at once and leaves no Deleted row
            ''' behind to be sent back to a data source later. The row must belong to this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveReverseRepoREListingDataRow(ByVal row As ReverseRepoREListingDataRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type that describes this table in XML serialisation, and makes
            ''' sure the schema of a fresh DsProBndBo is present in xs. The returned type is open:
            ''' its content is wildcards, and its fixed attributes name the data set namespace and
            ''' the table type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As DsProBndBo = New DsProBndBo()
                ' The first wildcard allows zero to unbounded elements from the XML Schema
                ' namespace, where Decimal.MaxValue stands for unbounded; this covers an inline
                ' schema. The second wildcard requires at least one element from the diffgram
                ' namespace. Lax processing validates content only where a schema for it is known.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the data set's namespace and this table's type name, so
                ' the serialised form names the table it came from.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "ReverseRepoREListingDataDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The data set schema is added only if no schema already in xs under the same
                ' target namespace is byte-for-byte identical, so the same declarations are not
                ' added twice. Both schemas are written to memory streams, and the comparison
                ' checks their lengths first and then their bytes.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is reused for every candidate schema, so it is emptied before
                            ' each write; otherwise bytes from the previous schema would stay in
                            ' it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together while their bytes match, and
                                ' ReadByte does the advancing, which is why the body is empty.
                                ' With two 500-byte schemas that match throughout, the loop ends
                                ' with s1.Position at 500, equal to Length, and the type is
                                ' returned without adding anything. A mismatch in the 120th byte
                                ' stops the loop at position 120, and the next schema is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed whether the method returns from inside the loop
                        ' or falls through to the add below.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema under the target namespace, or when none of the
                ' schemas there match byte for byte.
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
            ''' Each field holds one DataColumn of this table. The public constructor fills them
            ''' through InitClass and the deserialisation constructor through InitVars; the Column
            ''' properties below return them.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the column object itself, for building expressions, sorting or reading
            ''' values through a row's indexer.
            ''' </summary>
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other accessors, this returns whatever the field holds. On a table made
            ''' with the Friend constructor, which neither adds columns nor calls InitVars, the
            ''' field stays Nothing until InitVars is run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
