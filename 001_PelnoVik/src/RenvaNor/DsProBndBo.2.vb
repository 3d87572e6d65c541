' Defines two strongly typed DataTable classes nested in the DsProBndBo DataSet.
' ReverseRepoREListingDataDataTable builds eleven typed columns in InitClass and keys them on
' qEventTrxID. It adds rows either from ready typed rows or from eleven values laid out in column
' order, and re-raises each base row event as a typed event carrying the row and its action. Clone
' and InitVars keep the cached column fields pointing at the table's own columns.
' GetTypedTableSchema describes the table to XML serialization and adds the DataSet schema to the
' caller's set only when no byte-identical schema is already there. sp_RPTMSTTRNDetailsDataTable
' names itself, can take table-level settings from another table, and exposes each cached column
' through a read-only property.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProBndBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class ReverseRepoREListingDataDataTable
            Inherits Global.System.Data.TypedTableBase(Of ReverseRepoREListingDataRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted, after the row has been marked deleted. A handler reading
            ''' that row's columns must ask for the Original version, because the current values of
            ''' a deleted row cannot be read.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ReverseRepoREListingDataRowDeleted As ReverseRepoREListingDataRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built earlier with NewReverseRepoREListingDataRow and filled by the
            ''' caller. Adding a row whose qEventTrxID is already in the table, or is null, fails
            ''' the primary-key constraint, and the row is not added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddReverseRepoREListingDataRow(ByVal row As ReverseRepoREListingDataRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, returning the added row so the caller can
            ''' keep a reference to it. The parameters follow the column order created in InitClass,
            ''' so each argument lands in the column at the same position.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddReverseRepoREListingDataRow(ByVal qEventTrxID As String, ByVal qCPCode As String, ByVal SettCurrency As String, ByVal Rate As Double, ByVal Amount As Decimal, ByVal MaturityDate As Date, ByVal TotalCollateralValue As Decimal, ByVal TotalNetMarginValue As Decimal, ByVal qFacilityID As String, ByVal NewMarketValue As Double, ByVal Threshold As Double) As ReverseRepoREListingDataRow
                Dim rowReverseRepoREListingDataRow As ReverseRepoREListingDataRow = CType(Me.NewRow,ReverseRepoREListingDataRow)
                ' The eleven values map one-to-one onto the eleven columns by position. For
                ' example, the fourth value Rate goes into the fourth column, which InitClass
                ' declares as Double. Reordering columns in InitClass without reordering this
                ' array would put values into the wrong columns, or fail with a type conversion
                ' error.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qCPCode, SettCurrency, Rate, Amount, MaturityDate, TotalCollateralValue, TotalNetMarginValue, qFacilityID, NewMarketValue, Threshold}
                ' Values are set while the row is still detached. This lets the read-only columns
                ' Rate, Amount and NewMarketValue take a value, because a read-only column rejects
                ' changes only once its row belongs to a table. MaxLength is checked here too, so
                ' a SettCurrency of four characters is rejected against its limit of 3.
                rowReverseRepoREListingDataRow.ItemArray = columnValuesArray
                ' The unique and non-null rules on qEventTrxID, qCPCode, SettCurrency and
                ' MaturityDate are enforced as the row joins the table. RowChanging and RowChanged
                ' fire here with the Add action.
                Me.Rows.Add(rowReverseRepoREListingDataRow)
                Return rowReverseRepoREListingDataRow
            End Function
            
            ''' <summary>
            ''' Looks up one row by its key value and returns Nothing when no row has that
            ''' qEventTrxID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As ReverseRepoREListingDataRow
                ' Rows.Find needs a primary key on the table. That key is the qEventTrxID
                ' constraint that InitClass creates with its primary-key flag set. The one-element
                ' array matches that single key column.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),ReverseRepoREListingDataRow)
            End Function
            
            ''' <summary>
            ''' Copies the table's structure without its rows. The base clone produces a new
            ''' instance through CreateInstance, with its own column objects.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As ReverseRepoREListingDataDataTable = CType(MyBase.Clone,ReverseRepoREListingDataDataTable)
                ' Without this call, the clone's typed column fields would be empty, and the typed
                ' row accessors on the clone would fail. InitVars looks the columns up by name in
                ' the clone's own collection.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base DataTable whenever it needs a fresh table of the same type, as in
            ''' Clone above. The result is then of this typed class rather than a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New ReverseRepoREListingDataDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each cached column field to the column of the same name already in the table.
            ''' It is used after the columns exist but were not created by InitClass, as on a clone.
            ''' A name missing from the collection leaves its field Nothing instead of raising an
            ''' error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ''' Creates the table's schema: eleven columns added in a fixed order, then the key and
            ''' the per-column rules. The Add order defines each column's ItemArray position, which
            ''' the value-array overload of AddReverseRepoREListingDataRow depends on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRate)
                Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnTotalCollateralValue = New Global.System.Data.DataColumn("TotalCollateralValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalCollateralValue)
                Me.columnTotalNetMarginValue = New Global.System.Data.DataColumn("TotalNetMarginValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalNetMarginValue)
                Me.columnqFacilityID = New Global.System.Data.DataColumn("qFacilityID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFacilityID)
                Me.columnNewMarketValue = New Global.System.Data.DataColumn("NewMarketValue", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNewMarketValue)
                Me.columnThreshold = New Global.System.Data.DataColumn("Threshold", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnThreshold)
                ' The last argument marks this unique constraint as the primary key, which
                ' FindByqEventTrxID needs. The lines that follow restate the same column as unique
                ' and non-null, which agrees with the key.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventTrxID}, true))
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' Length limits apply to string columns only: 19 for the key, 20 for qCPCode, 3
                ' for SettCurrency and 26 for qFacilityID. A longer string fails when it is
                ' assigned, not when the row is added.
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                ' Rate, Amount and NewMarketValue can be written only before a row joins the
                ' table. Later edits to these columns throw a ReadOnlyException.
                Me.columnRate.ReadOnly = true
                Me.columnAmount.ReadOnly = true
                Me.columnMaturityDate.AllowDBNull = false
                ' qFacilityID, TotalCollateralValue, TotalNetMarginValue and Threshold keep the
                ' default AllowDBNull of true, so rows may leave them empty.
                Me.columnqFacilityID.MaxLength = 26
                Me.columnNewMarketValue.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached row shaped to this table's columns. It is not part of the table
            ''' until it is passed to AddReverseRepoREListingDataRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewReverseRepoREListingDataRow() As ReverseRepoREListingDataRow
                ' The cast succeeds because NewRow builds rows through NewRowFromBuilder below.
                Return CType(Me.NewRow,ReverseRepoREListingDataRow)
            End Function
            
            ''' <summary>
            ''' Makes every row the table creates an instance of the typed row class, so the casts
            ''' in this class and in its event raisers hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New ReverseRepoREListingDataRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it when it needs to create
            ''' arrays of rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(ReverseRepoREListingDataRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so handlers of the plain RowChanged event see the
            ''' change before handlers of the typed event. The typed event is built only when at
            ''' least one handler is attached, which avoids a wasted allocation for every change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.ReverseRepoREListingDataRowChangedEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoREListingDataRowChanged(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a change is committed to the row. An exception thrown by a handler here
            ''' propagates to the code that made the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.ReverseRepoREListingDataRowChangingEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoREListingDataRowChanging(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same pattern for deletions, after the row has been marked deleted. A row that was
            ''' added and never accepted is detached by the deletion rather than left in a deleted
            ''' state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.ReverseRepoREListingDataRowDeletedEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoREListingDataRowDeleted(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a row is marked deleted, while its current values can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.ReverseRepoREListingDataRowDeletingEvent) Is Nothing) Then
                    RaiseEvent ReverseRepoREListingDataRowDeleting(Me, New ReverseRepoREListingDataRowChangeEvent(CType(e.Row,ReverseRepoREListingDataRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that change at once. The row leaves the
            ''' table with no pending deletion, so a later database update sees nothing to delete
            ''' for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveReverseRepoREListingDataRow(ByVal row As ReverseRepoREListingDataRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes this table to XML serialization as an open sequence, with a lax
            ''' any-element in the XML Schema namespace for an inline schema, then a required
            ''' diffgram element. It also makes sure the DataSet's own schema is present in the
            ''' caller's schema set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProBndBo = New DsProBndBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded occurrence count, so the inline-schema
                ' part may appear zero or more times.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must appear exactly once, because MaxOccurs is left at its
                ' default of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attributes let a reader match the content back to this DataSet's
                ' namespace and to this table class by name.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "ReverseRepoREListingDataDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema set can hold several schemas with the same target namespace. Only in
                ' that case does the code compare the candidates before deciding whether to add
                ' the DataSet's schema.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet's schema is serialized once into s1. Each candidate is then
                        ' serialized into s2, and the two byte streams are compared.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 clears the previous candidate's bytes, so stale data
                            ' past a shorter write cannot affect the next comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot match, so the byte
                            ' loop runs only when the lengths agree.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per step. The loop stops at the
                                ' first differing byte or at the end of s1. If two 400-byte
                                ' schemas differ at one byte, the loop exits before s1.Position
                                ' reaches 400, and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The schema is
                                ' already in the set, so the method returns without adding a
                                ' duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return when a match is found.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Runs when the namespace is absent from the set or no candidate matched byte for
                ' byte. The DataSet's schema is added, and the complex type is returned either
                ' way.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_RPTMSTTRNDetailsDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_RPTMSTTRNDetailsRow)
            
            ''' <summary>
            ''' InitClass runs between BeginInit and EndInit, so the column setup is treated as one
            ''' initialization that finishes at EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_RPTMSTTRNDetails"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table that belongs to a DataSet. No
            ''' columns are created or bound here. A table with no DataSet fails at the first
            ''' comparison, because table.DataSet is Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Otherwise this table keeps following the value of
                ' whichever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString rather than by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, with no DataSet
                ' comparison.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Rebuilds the table from serialized data. The base constructor restores the columns,
            ''' and InitVars then binds the cached column fields to them so the properties below
            ''' return those columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns the cached DataColumn rather than searching the
            ''' collection by name. Passing it to a row's indexer, or using it in sorts and filters,
            ''' avoids a name lookup. The value is Nothing until the column fields have been bound.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InvTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnInvType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BondDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBondDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIslamic
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AssetClassColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAssetClass
                End Get
            End Property
            
            ''' <summary>
            ''' The MTD-prefixed properties from here on, like the YTD-prefixed ones further down,
            ''' are plain accessors over their own cached fields. No value is computed or combined
            ''' in this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDUnrealisedGnLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMTDUnrealisedGnL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDUnrealisedFxGnLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMTDUnrealisedFxGnL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDUnrealisedAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMTDUnrealisedAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDAccruedInterestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMTDAccruedInterest
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDECLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMTDECL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDRealisedGnLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMTDRealisedGnL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDRealisedFXGnLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMTDRealisedFXGnL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDRealisedAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMTDRealisedAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MTDRealisedAccIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMTDRealisedAccInt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property YTDUnrealisedAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYTDUnrealisedAmortAccre
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property YTDAccruedInterestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYTDAccruedInterest
                End Get
            End Property
            
            ''' <summary>
            ''' PurchaseDateColumn, like every accessor here, returns the column object itself, not
            ''' a value. Reading a row's value still needs a row of this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CouponColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCoupon
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatingColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRating
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RatingAgencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRatingAgency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SectorNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSectorName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ACCDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnACCDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' CostSCColumn and CostFCColumn expose two separate columns. Nothing in this class
            ''' links or converts between them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            ''' <summary>
            ''' LastMarketValueColumn is the final accessor in this class. Renaming its column in
            ''' the schema would need the matching field binding to change as well, or this property
            ''' would return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
