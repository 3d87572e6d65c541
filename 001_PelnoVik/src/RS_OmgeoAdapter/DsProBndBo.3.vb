' Defines two typed DataSet tables for reverse repo listing data: a six-column table keyed on
' qEventTrxID and an eleven-column table with collateral, margin, facility, market value and
' threshold columns. Rows added through the typed Add methods pass through Rows.Add, which
' triggers the base OnRow* overrides; those overrides re-raise each change as a typed event
' carrying the typed row. InitClass builds columns and constraints, while InitVars only re-reads
' existing columns by name so the column fields stay bound after cloning or deserialization.
' GetTypedTableSchema supplies the XML schema for serialization and adds the dataset schema to the
' caller's set only when an identical copy is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProBndBo
        Inherits DataSet
        
        Partial Public Class ReverseRepoRDListingDataDataTable
            Inherits TypedTableBase(Of ReverseRepoRDListingDataRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base handling, with the typed row and the
            ''' DataRowAction of the change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ReverseRepoRDListingDataRowDeleting As ReverseRepoRDListingDataRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row has been deleted; the row passed to handlers
            ''' is already in the Deleted state.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ReverseRepoRDListingDataRowDeleted As ReverseRepoRDListingDataRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow or NewReverseRepoRDListingDataRow,
            ''' because Rows.Add rejects a row that belongs to another table; a duplicate or null
            ''' qEventTrxID fails the constraints set in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddReverseRepoRDListingDataRow(ByVal row As ReverseRepoRDListingDataRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddReverseRepoRDListingDataRow(ByVal qEventTrxID As String, ByVal qCPCode As String, ByVal SettCurrency As String, ByVal Rate As Double, ByVal Amount As Decimal, ByVal MaturityDate As Date) As ReverseRepoRDListingDataRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds here.
                Dim rowReverseRepoRDListingDataRow As ReverseRepoRDListingDataRow = CType(Me.NewRow,ReverseRepoRDListingDataRow)
                ' ItemArray assigns by position, so this order must match the column order built
                ' in InitClass: qEventTrxID, qCPCode, SettCurrency, Rate, Amount, MaturityDate.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qCPCode, SettCurrency, Rate, Amount, MaturityDate}
                ' Values go in while the row is still detached; once it is added, the ReadOnly
                ' Rate and Amount columns cannot be changed through the row. A qEventTrxID longer
                ' than 19 characters or a SettCurrency longer than 3 is rejected by MaxLength.
                rowReverseRepoRDListingDataRow.ItemArray = columnValuesArray
                ' Adding checks the unique key, so a second row with the same qEventTrxID throws
                ' here and the row is not added; successful adds fire the Changing/Changed events.
                Me.Rows.Add(rowReverseRepoRDListingDataRow)
                Return rowReverseRepoRDListingDataRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As ReverseRepoRDListingDataRow
                ' Rows.Find searches the primary key, which exists because InitClass creates
                ' Constraint1 as a primary key on qEventTrxID; a key with no matching row returns
                ' Nothing.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),ReverseRepoRDListingDataRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone builds the copy through CreateInstance and copies the schema, so
                ' the copy's column fields are re-fetched by name to point at the copy's own
                ' columns rather than stale ones.
                Dim cln As ReverseRepoRDListingDataDataTable = CType(MyBase.Clone,ReverseRepoRDListingDataDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Called by the base Clone and Copy so that copies are this typed class and not a
                ' plain DataTable.
                Return New ReverseRepoRDListingDataDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks columns up by name in the existing collection; a name that is not present
                ' leaves the field as Nothing, and the typed accessors would then return Nothing.
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnRate = MyBase.Columns("Rate")
                Me.columnAmount = MyBase.Columns("Amount")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, which fixes the positions used by the ItemArray
                ' in AddReverseRepoRDListingDataRow.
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
                ' The last argument marks the constraint as the primary key, which is what
                ' Rows.Find in FindByqEventTrxID relies on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
                ' The key column therefore takes no nulls, no repeats and at most 19 characters.
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                Me.columnqEventTrxID.MaxLength = 19
                ' qCPCode is required and limited to 20 characters; SettCurrency below is required
                ' and limited to 3.
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                ' Rate and Amount are ReadOnly but keep AllowDBNull at its default, so they may
                ' hold DBNull and can only be set before the row joins the table.
                Me.columnRate.ReadOnly = true
                Me.columnAmount.ReadOnly = true
                ' MaturityDate is required; Rate and Amount are the only columns here that may be
                ' left null.
                Me.columnMaturityDate.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewReverseRepoRDListingDataRow() As ReverseRepoRDListingDataRow
                ' Returns a detached row with this table's schema; it stays out of Rows until
                ' passed to AddReverseRepoRDListingDataRow.
                Return CType(Me.NewRow,ReverseRepoRDListingDataRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this for every new row, which is why every row in this
                ' table is a ReverseRepoRDListingDataRow.
                Return New ReverseRepoRDListingDataRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to create arrays of, keeping it consistent
                ' with NewRowFromBuilder.
                Return GetType(ReverseRepoRDListingDataRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base runs first so ordinary RowChanged handlers fire before the typed event;
                ' the typed event is raised only when at least one handler is attached to its
                ' implicit backing field.
                MyBase.OnRowChanged(e)
                If (Not (Me.ReverseRepoRDListingDataRowChangedEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoRDListingDataRowChanged(Me, New ReverseRepoRDListingDataRowChangeEvent(CType(e.Row,ReverseRepoRDListingDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is committed, so a typed Changing handler that throws
                ' stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.ReverseRepoRDListingDataRowChangingEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoRDListingDataRowChanging(Me, New ReverseRepoRDListingDataRowChangeEvent(CType(e.Row,ReverseRepoRDListingDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.ReverseRepoRDListingDataRowDeletedEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoRDListingDataRowDeleted(Me, New ReverseRepoRDListingDataRowChangeEvent(CType(e.Row,ReverseRepoRDListingDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Same pattern as OnRowDeleting in the base: base handlers first, then the typed
                ' Deleting event when someone listens.
                MyBase.OnRowDeleting(e)
                If (Not (Me.ReverseRepoRDListingDataRowDeletingEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoRDListingDataRowDeleting(Me, New ReverseRepoRDListingDataRowChangeEvent(CType(e.Row,ReverseRepoRDListingDataRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveReverseRepoRDListingDataRow(ByVal row As ReverseRepoRDListingDataRow)
                ' Remove takes the row out of the collection entirely instead of leaving it marked
                ' Deleted, so it no longer appears among the table's pending changes.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that XmlSchemaProviderAttribute asks for when this table
                ' is serialized on its own, and registers the dataset schema in xs as a side
                ' effect.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProBndBo = New DsProBndBo()
                ' The first wildcard allows any number of elements from the XML Schema namespace,
                ' so an inline schema can appear; Lax validates them only when a definition is
                ' known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' where the row data is carried.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes tie the serialized element to the dataset's namespace and to
                ' this table's type name.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "ReverseRepoRDListingDataDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for the dataset's target namespace is a
                ' duplicate check needed; otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once to s1; each existing schema for the
                        ' namespace is written to s2 and compared byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) clears s2 so the previous candidate's bytes don't carry
                            ' over into the next comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot be identical, so the
                            ' byte loop runs only on equal lengths.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty because ReadByte on both streams advances
                                ' them; it stops at the first differing byte or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered and the method returns without
                                ' adding another; for example, a second call with the same set
                                ' returns here.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early return above, so both memory
                        ' streams are closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no existing schema matched byte for
                ' byte, so the first call for a given set adds the dataset schema here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class ReverseRepoREListingDataDataTable
            Inherits TypedTableBase(Of ReverseRepoREListingDataRow)
            
            ''' <summary>
            ''' Each column field is returned by the matching read-only accessor below; the typed
            ''' row class and callers reach the columns through those accessors.
            ''' </summary>
            Private columnqEventTrxID As DataColumn
            
            Private columnqCPCode As DataColumn
            
            Private columnSettCurrency As DataColumn
            
            Private columnRate As DataColumn
            
            Private columnAmount As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            ''' <summary>
            ''' The remaining fields cover the columns this table adds beyond the six it shares with
            ''' the RD table: collateral, net margin, facility, new market value and threshold.
            ''' </summary>
            Private columnTotalCollateralValue As DataColumn
            
            Private columnTotalNetMarginValue As DataColumn
            
            Private columnqFacilityID As DataColumn
            
            Private columnNewMarketValue As DataColumn
            
            Private columnThreshold As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass so building columns and constraints is
                ' treated as initialization rather than a series of live schema changes.
                MyBase.New
                Me.TableName = "ReverseRepoREListingData"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                ' Copies settings from an existing table; table.DataSet must not be Nothing, since
                ' its CaseSensitive, Locale and Namespace are read in the checks below.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning dataset's values, so matching values stay inherited from whichever
                ' dataset this table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names rather than as objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally; columns and rows are not
                ' copied by this constructor.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the serialized table, and InitVars then rebinds
                ' the column fields to the restored columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As DataColumn
                Get
                    ' Column accessors return the fields bound at construction, cloning or
                    ' deserialization; they return Nothing if a lookup by name found no column.
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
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
            Public ReadOnly Property RateColumn() As DataColumn
                Get
                    Return Me.columnRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountColumn() As DataColumn
                Get
                    Return Me.columnAmount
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
            Public ReadOnly Property TotalCollateralValueColumn() As DataColumn
                Get
                    Return Me.columnTotalCollateralValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalNetMarginValueColumn() As DataColumn
                Get
                    Return Me.columnTotalNetMarginValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFacilityIDColumn() As DataColumn
                Get
                    Return Me.columnqFacilityID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NewMarketValueColumn() As DataColumn
                Get
                    Return Me.columnNewMarketValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ThresholdColumn() As DataColumn
                Get
                    Return Me.columnThreshold
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Same value as Rows.Count; Browsable(false) hides it from designer property
                    ' grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As ReverseRepoREListingDataRow
                Get
                    ' Indexes into Rows by position and casts to the typed row; an index outside 0
                    ' to Count - 1 throws from the Rows collection.
                    Return CType(Me.Rows(index),ReverseRepoREListingDataRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed Changing, Changed and Deleting events each hand handlers the typed row and the
            ''' DataRowAction of the change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ReverseRepoREListingDataRowChanging As ReverseRepoREListingDataRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ReverseRepoREListingDataRowChanged As ReverseRepoREListingDataRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ReverseRepoREListingDataRowDeleting As ReverseRepoREListingDataRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
