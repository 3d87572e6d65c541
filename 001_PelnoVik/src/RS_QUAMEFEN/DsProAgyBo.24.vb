' Defines two typed tables nested in the DsProAgyBo DataSet: one for miscellaneous commission
' transaction rows keyed by Contract plus TrnDate, and one for override history rows. Each table's
' column fields are filled either by InitClass, which builds the columns and constraints for a new
' table, or by InitVars, which looks up columns that already exist after cloning or
' deserialization. Callers make a detached typed row, fill it, and add it, or use the add overload
' that takes every value in column order; lookups go through the Contract and TrnDate primary key.
' Row changes first raise the base DataTable events and then the typed events. GetTypedTableSchema
' supplies the XML schema used when a table is serialized on its own, and adds the DataSet schema
' to the schema set at most once.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits DataSet
        
        Partial Public Class _AgentMiscCommTrnDataTable
            Inherits TypedTableBase(Of _AgentMiscCommTrnRow)
            
            ''' <summary>
            ''' Each column accessor returns the field that InitClass or InitVars assigned, so it is
            ''' Nothing until one of them has run on this instance.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Map_DealerColumn() As DataColumn
                Get
                    Return Me.columnMap_Dealer
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Map_DlrSubCdColumn() As DataColumn
                Get
                    Return Me.columnMap_DlrSubCd
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CommAmtColumn() As DataColumn
                Get
                    Return Me.columnCommAmt
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MCommAmtColumn() As DataColumn
                Get
                    Return Me.columnMCommAmt
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CurrencyColumn() As DataColumn
                Get
                    Return Me.columnCurrency
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CalcFlagColumn() As DataColumn
                Get
                    Return Me.columnCalcFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every row in the collection, including rows marked Deleted that have not yet
            ''' been accepted. Browsable(false) hides the property from designer property grids.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the untyped row to the typed row class. The cast holds because
            ''' NewRowFromBuilder makes every row of this table typed. An index outside 0 to Count-1
            ''' throws from the row collection.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentMiscCommTrnRow
                Get
                    Return CType(Me.Rows(index),_AgentMiscCommTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only when a handler is attached, and always after
            ''' the matching base DataTable event has fired.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentMiscCommTrnRowChanging As _AgentMiscCommTrnRowChangeEventHandler
            
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentMiscCommTrnRowChanged As _AgentMiscCommTrnRowChangeEventHandler
            
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentMiscCommTrnRowDeleting As _AgentMiscCommTrnRowChangeEventHandler
            
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentMiscCommTrnRowDeleted As _AgentMiscCommTrnRowChangeEventHandler
            
            ''' <summary>
            ''' The row must have been created by this table, for example through
            ''' New_AgentMiscCommTrnRow. A row from another table, a row that is already attached,
            ''' or a row whose Contract and TrnDate repeat an existing key makes Rows.Add throw, and
            ''' the row is not added.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_AgentMiscCommTrnRow(ByVal row As _AgentMiscCommTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are matched to columns by position, so the parameter order must follow the
            ''' column order set up in InitClass. For example, CalcFlag is the eleventh value and
            ''' lands in CalcFlag, which is column index 10.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_AgentMiscCommTrnRow( _
                        ByVal TrnID As String,  _
                        ByVal Source As String,  _
                        ByVal Contract As String,  _
                        ByVal TrnDate As Date,  _
                        ByVal qAgentCode As String,  _
                        ByVal Map_Dealer As String,  _
                        ByVal Map_DlrSubCd As String,  _
                        ByVal CommAmt As Decimal,  _
                        ByVal MCommAmt As Decimal,  _
                        ByVal Currency As String,  _
                        ByVal CalcFlag As Short,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As _AgentMiscCommTrnRow
                ' NewRow builds the row through NewRowFromBuilder, so the cast to the typed row
                ' cannot fail.
                Dim rowWhat_AgentMiscCommTrnRow As _AgentMiscCommTrnRow = CType(Me.NewRow,_AgentMiscCommTrnRow)
                ' Parameters are placed in this array in the same order as the columns; reordering
                ' either this array or the columns in InitClass would silently put values into the
                ' wrong fields.
                Dim columnValuesArray() As Object = New Object() {TrnID, Source, Contract, TrnDate, qAgentCode, Map_Dealer, Map_DlrSubCd, CommAmt, MCommAmt, Currency, CalcFlag, KeyInDate, KeyInBy}
                ' Setting ItemArray converts each value to its column type while the row is still
                ' detached. Key and non-null checks are not applied until the row is added.
                rowWhat_AgentMiscCommTrnRow.ItemArray = columnValuesArray
                ' The unique Contract plus TrnDate constraint and the non-null TrnID, Contract and
                ' TrnDate columns are enforced here. If a check fails, an exception is thrown and
                ' the row stays detached.
                Me.Rows.Add(rowWhat_AgentMiscCommTrnRow)
                Return rowWhat_AgentMiscCommTrnRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByContractTrnDate(ByVal Contract As String, ByVal TrnDate As Date) As _AgentMiscCommTrnRow
                ' Rows.Find works only because InitClass makes Contract and TrnDate the primary
                ' key. The key values must be passed in that order. When no row matches, Find
                ' returns Nothing and so does this function.
                Return CType(Me.Rows.Find(New Object() {Contract, TrnDate}),_AgentMiscCommTrnRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a fresh instance built by CreateInstance,
                ' but that instance's column fields are still unset. InitVars binds them to the
                ' copied columns; without it, every column accessor on the clone would return
                ' Nothing.
                Dim cln As _AgentMiscCommTrnDataTable = CType(MyBase.Clone,_AgentMiscCommTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets the base Clone and Copy produce this typed table rather than a plain
                ' DataTable.
                Return New _AgentMiscCommTrnDataTable()
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name, so a column that is absent from the collection
                ' leaves its field Nothing without raising an error. Renaming a column in
                ' InitClass must be matched here.
                Me.columnTrnID = MyBase.Columns("TrnID")
                Me.columnSource = MyBase.Columns("Source")
                Me.columnContract = MyBase.Columns("Contract")
                Me.columnTrnDate = MyBase.Columns("TrnDate")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnMap_Dealer = MyBase.Columns("Map_Dealer")
                Me.columnMap_DlrSubCd = MyBase.Columns("Map_DlrSubCd")
                Me.columnCommAmt = MyBase.Columns("CommAmt")
                Me.columnMCommAmt = MyBase.Columns("MCommAmt")
                Me.columnCurrency = MyBase.Columns("Currency")
                Me.columnCalcFlag = MyBase.Columns("CalcFlag")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order that ItemArray and Add_AgentMiscCommTrnRow rely
                ' on. MappingType.Element makes each value serialize as a child XML element.
                Me.columnTrnID = New DataColumn("TrnID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnID)
                Me.columnSource = New DataColumn("Source", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSource)
                Me.columnContract = New DataColumn("Contract", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContract)
                Me.columnTrnDate = New DataColumn("TrnDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDate)
                Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnMap_Dealer = New DataColumn("Map_Dealer", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMap_Dealer)
                Me.columnMap_DlrSubCd = New DataColumn("Map_DlrSubCd", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMap_DlrSubCd)
                Me.columnCommAmt = New DataColumn("CommAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCommAmt)
                Me.columnMCommAmt = New DataColumn("MCommAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMCommAmt)
                Me.columnCurrency = New DataColumn("Currency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrency)
                Me.columnCalcFlag = New DataColumn("CalcFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCalcFlag)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing true marks the constraint as the primary key, which Rows.Find in
                ' FindByContractTrnDate needs. It also rejects a second row with the same Contract
                ' and TrnDate, such as two rows for one contract on the same date.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnContract, Me.columnTrnDate}, true))
                ' MaxLength caps string values in characters. For example, a four-letter value in
                ' Currency breaks its limit of 3. String columns not listed here, and all
                ' non-string columns, keep the default of no limit.
                Me.columnTrnID.AllowDBNull = false
                Me.columnTrnID.MaxLength = 100
                Me.columnSource.MaxLength = 25
                Me.columnContract.AllowDBNull = false
                Me.columnContract.MaxLength = 100
                Me.columnTrnDate.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                Me.columnMap_Dealer.MaxLength = 15
                Me.columnMap_DlrSubCd.MaxLength = 15
                Me.columnCurrency.MaxLength = 3
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_AgentMiscCommTrnRow() As _AgentMiscCommTrnRow
                Return CType(Me.NewRow,_AgentMiscCommTrnRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Called by NewRow and by loading code, so every row this table creates is the
                ' typed row class.
                Return New _AgentMiscCommTrnRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row type to use when it creates typed row arrays.
                Return GetType(_AgentMiscCommTrnRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call raises the untyped RowChanged event first, so plain DataTable
                ' subscribers see the change before typed subscribers. The Nothing check skips
                ' building event arguments when no typed handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me._AgentMiscCommTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent _AgentMiscCommTrnRowChanged(Me, New _AgentMiscCommTrnRowChangeEvent(CType(e.Row,_AgentMiscCommTrnRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' The same order applies as in OnRowChanged; an exception thrown by any handler
                ' here stops the pending change.
                MyBase.OnRowChanging(e)
                If (Not (Me._AgentMiscCommTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent _AgentMiscCommTrnRowChanging(Me, New _AgentMiscCommTrnRowChangeEvent(CType(e.Row,_AgentMiscCommTrnRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The row passed to handlers is already marked deleted, so reading its current
                ' values from a handler throws.
                MyBase.OnRowDeleted(e)
                If (Not (Me._AgentMiscCommTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _AgentMiscCommTrnRowDeleted(Me, New _AgentMiscCommTrnRowChangeEvent(CType(e.Row,_AgentMiscCommTrnRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before the row is marked deleted, so handlers can still read the row's
                ' values.
                MyBase.OnRowDeleting(e)
                If (Not (Me._AgentMiscCommTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _AgentMiscCommTrnRowDeleting(Me, New _AgentMiscCommTrnRowChangeEvent(CType(e.Row,_AgentMiscCommTrnRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_AgentMiscCommTrnRow(ByVal row As _AgentMiscCommTrnRow)
                ' Removes the row from the collection outright, unlike Delete, which marks it for
                ' deletion. A removed row therefore leaves no deleted change behind for a later
                ' database update.
                Me.Rows.Remove(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds a complex type made of a lax wildcard for the XML Schema namespace and a
                ' required lax wildcard for the DataSet diffgram namespace. Two fixed attributes
                ' name the DataSet namespace and this table's type name.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema wildcard appear any
                ' number of times, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram wildcard must appear at least once and, with MaxOccurs left at its
                ' default, at most once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_AgentMiscCommTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for the same target namespace, each one is
                ' compared byte for byte with the DataSet schema, so an identical schema is not
                ' added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the DataSet schema serialized once. s2 is reused for every
                    ' candidate schema in the set.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from a previous, longer
                            ' candidate out of the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot match, so only equal-length ones
                            ' are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances both streams while their bytes agree and stops
                                ' at the end of s1 or at the first difference. For example, with
                                ' two 500-byte schemas that differ at byte 37, the loop stops with
                                ' Position 37, which is not 500, so the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the existing
                                ' schema is reused and the type returns without adding anything.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema in the set has this target namespace, or when none is
                ' byte-identical, so the DataSet schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetAgentListing_OverrideHistoryDataTable
            Inherits TypedTableBase(Of sp_GetAgentListing_OverrideHistoryRow)
            
            ''' <summary>
            ''' Column fields stay Nothing until InitClass or InitVars, called from the
            ''' constructors, assigns them. The accessor properties return these fields directly.
            ''' </summary>
            Private columnAccountCAT As DataColumn
            
            Private columnAgencySharingRate As DataColumn
            
            Private columnAgentRank As DataColumn
            
            Private columnCloseDate As DataColumn
            
            Private columnCovenantCode As DataColumn
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass so that the column and constraint setup
                ' is completed together at EndInit. TableName is set first so the new table
                ' carries its name from the start.
                MyBase.New
                Me.TableName = "sp_GetAgentListing_OverrideHistory"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' Prefix and MinimumCapacity are copied every time, whatever the owning DataSet
                ' uses.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns and data from the serialization
                ' stream. InitVars then binds the column fields to those restored columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the field bound by InitClass or InitVars. It is Nothing on an instance where
            ''' neither has run, such as one built by the Friend constructor.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccountCATColumn() As DataColumn
                Get
                    Return Me.columnAccountCAT
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgencySharingRateColumn() As DataColumn
                Get
                    Return Me.columnAgencySharingRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgentRankColumn() As DataColumn
                Get
                    Return Me.columnAgentRank
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseDateColumn() As DataColumn
                Get
                    Return Me.columnCloseDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CovenantCodeColumn() As DataColumn
                Get
                    Return Me.columnCovenantCode
                End Get
            End Property
            
            ''' <summary>
            ''' These further column fields follow the same rule: each is assigned by InitClass when
            ''' the table is built, or by InitVars, which looks up an existing column by name.
            ''' </summary>
            Private columnCovenantLevel As DataColumn
            
            Private columnEntryFlag As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnOverrideBasis As DataColumn
            
            Private columnOverrideComm As DataColumn
            
            Private columnOverrideRate As DataColumn
            
            Private columnPaymentFlag As DataColumn
            
            Private columnPaymentID As DataColumn
            
            Private columnSubAgentRank As DataColumn
            
            Private columnSubAgentSales As DataColumn
            
            Private columnSubAgentSalesComm As DataColumn
            
            Private columnTotalSalesComm As DataColumn
            
            Private columnqAgentcode As DataColumn
            
            Private columnqCommAssetClass As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnqEventTrxID As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqOverrideID As DataColumn
            
            Private columnqSubAgentcode As DataColumn
            
            Private columnAccPolicyNo As DataColumn
            
            Private columnOverrideCommTax As DataColumn
            
            Private columnSubAgentSalesCommTax As DataColumn
            
            Private columnTotalSalesCommTax As DataColumn
            
            ''' <summary>
            ''' Handlers receive the typed row and the DataRowAction, so they do not need to cast
            ''' the untyped row themselves.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetAgentListing_OverrideHistoryRowChanging As sp_GetAgentListing_OverrideHistoryRowChangeEventHandler
            
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetAgentListing_OverrideHistoryRowChanged As sp_GetAgentListing_OverrideHistoryRowChangeEventHandler
            
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetAgentListing_OverrideHistoryRowDeleting As sp_GetAgentListing_OverrideHistoryRowChangeEventHandler
            
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetAgentListing_OverrideHistoryRowDeleted As sp_GetAgentListing_OverrideHistoryRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
