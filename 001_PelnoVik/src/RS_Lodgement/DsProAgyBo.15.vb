' Defines strongly typed table members inside DsProAgyBo. It exposes named column accessors, typed
' row creation, lookup and removal, cloning, column setup, typed row-change events, and an XML
' schema provider. InitClass builds the columns and the composite primary key when a table is
' first constructed. InitVars rebinds the cached column fields by name after cloning or
' deserialization, so every accessor depends on one of the two having run. Rows are always created
' through NewRow, which routes through NewRowFromBuilder, so each cast to the typed row class
' holds. GetTypedTableSchema adds the dataset schema to a schema set only when no byte-identical
' schema with the same target namespace is already there.
Imports System.IO
Imports System.Xml.Schema

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits DataSet
        
        Partial Public Class _AgentTrailerHstDataTable
            Inherits TypedTableBase(Of _AgentTrailerHstRow)
            
            ''' <summary>
            ''' Each column accessor returns a field cached by InitClass or InitVars. The accessors
            ''' do no lookup, so they return Nothing if neither method has bound the fields.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrailerFixAmtColumn() As DataColumn
                Get
                    Return Me.columnTrailerFixAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PeriodColumn() As DataColumn
                Get
                    Return Me.columnPeriod
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsColumn() As DataColumn
                Get
                    Return Me.columnUnits
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgentAUMColumn() As DataColumn
                Get
                    Return Me.columnAgentAUM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrailerCommColumn() As DataColumn
                Get
                    Return Me.columnTrailerComm
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgentTrailerCommColumn() As DataColumn
                Get
                    Return Me.columnAgentTrailerComm
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows. This includes rows marked Deleted that have not
                    ' yet been accepted, so it can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentTrailerHstRow
                Get
                    ' The cast always succeeds because NewRowFromBuilder makes every row of this
                    ' table a _AgentTrailerHstRow. An index outside 0 to Count minus 1 throws from
                    ' the underlying row collection.
                    Return CType(Me.Rows(index),_AgentTrailerHstRow)
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_AgentTrailerHstRow(ByVal row As _AgentTrailerHstRow)
                ' Adds a row that is normally obtained from New_AgentTrailerHstRow. Adding it runs
                ' the null, length and unique-key checks set up in InitClass, and any violation
                ' throws instead of adding.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_AgentTrailerHstRow( _
                        ByVal CloseDate As Date,  _
                        ByVal qAgentCode As String,  _
                        ByVal qFundCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal qCurrencyCode As String,  _
                        ByVal AgentRank As Integer,  _
                        ByVal qTrailerComType As String,  _
                        ByVal TrailerRate As Double,  _
                        ByVal TrailerFixAmt As Decimal,  _
                        ByVal Period As Integer,  _
                        ByVal Units As Decimal,  _
                        ByVal AgentAUM As Decimal,  _
                        ByVal TrailerComm As Decimal,  _
                        ByVal AgentTrailerComm As Decimal,  _
                        ByVal KeyInBy As String,  _
                        ByVal KeyInDate As Date) As _AgentTrailerHstRow
                ' NewRow goes through NewRowFromBuilder, so the new detached row is already the
                ' typed class and the cast cannot fail.
                Dim row_AgentTrailerHstRow As _AgentTrailerHstRow = CType(Me.NewRow,_AgentTrailerHstRow)
                ' The 16 values must stay in exactly the order InitClass adds the columns, because
                ' ItemArray assigns by position. Swapping two arguments, for example Units and
                ' AgentAUM, would silently store each in the other's column.
                Dim columnValuesArray() As Object = New Object() {CloseDate, qAgentCode, qFundCode, qStockCode, qCurrencyCode, AgentRank, qTrailerComType, TrailerRate, TrailerFixAmt, Period, Units, AgentAUM, TrailerComm, AgentTrailerComm, KeyInBy, KeyInDate}
                ' Assigning ItemArray converts each value to its column type and checks string
                ' lengths. A value that cannot convert, or a qCurrencyCode longer than 3
                ' characters, throws here before the row is added.
                row_AgentTrailerHstRow.ItemArray = columnValuesArray
                ' Adding enforces the composite unique key. A second row with the same CloseDate,
                ' qAgentCode, qFundCode and qStockCode throws a ConstraintException, and no row is
                ' added.
                Me.Rows.Add(row_AgentTrailerHstRow)
                Return row_AgentTrailerHstRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByCloseDateqAgentCodeqFundCodeqStockCode(ByVal CloseDate As Date, ByVal qAgentCode As String, ByVal qFundCode As String, ByVal qStockCode As String) As _AgentTrailerHstRow
                ' Rows.Find searches the primary key set by Constraint1, so the values must follow
                ' its column order: date, agent, fund, stock. For example, Find(d, "A1", "F1",
                ' "S1") returns the row with exactly those four values, or Nothing when none
                ' matches.
                Return CType(Me.Rows.Find(New Object() {CloseDate, qAgentCode, qFundCode, qStockCode}),_AgentTrailerHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone creates the copy through CreateInstance and copies the schema
                ' without rows.
                Dim cln As _AgentTrailerHstDataTable = CType(MyBase.Clone,_AgentTrailerHstDataTable)
                ' InitVars points the copy's column fields at the copy's own columns, so its
                ' accessors do not refer to columns that belong to this table.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets the base Clone and Copy produce this typed class rather than a plain
                ' DataTable, which the cast in Clone relies on.
                Return New _AgentTrailerHstDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks up each column by the name used in InitClass. A name that is missing from
                ' the table leaves the field Nothing instead of throwing, so renaming a column in
                ' one method but not the other breaks its accessor.
                Me.columnCloseDate = MyBase.Columns("CloseDate")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnAgentRank = MyBase.Columns("AgentRank")
                Me.columnqTrailerComType = MyBase.Columns("qTrailerComType")
                Me.columnTrailerRate = MyBase.Columns("TrailerRate")
                Me.columnTrailerFixAmt = MyBase.Columns("TrailerFixAmt")
                Me.columnPeriod = MyBase.Columns("Period")
                Me.columnUnits = MyBase.Columns("Units")
                Me.columnAgentAUM = MyBase.Columns("AgentAUM")
                Me.columnTrailerComm = MyBase.Columns("TrailerComm")
                Me.columnAgentTrailerComm = MyBase.Columns("AgentTrailerComm")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the same order that Add_AgentTrailerHstRow builds its
                ' ItemArray, and that positional order is part of the table's contract.
                Me.columnCloseDate = New DataColumn("CloseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseDate)
                Me.columnqAgentCode = New DataColumn("qAgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnAgentRank = New DataColumn("AgentRank", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentRank)
                Me.columnqTrailerComType = New DataColumn("qTrailerComType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrailerComType)
                Me.columnTrailerRate = New DataColumn("TrailerRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrailerRate)
                Me.columnTrailerFixAmt = New DataColumn("TrailerFixAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrailerFixAmt)
                Me.columnPeriod = New DataColumn("Period", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPeriod)
                Me.columnUnits = New DataColumn("Units", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnits)
                Me.columnAgentAUM = New DataColumn("AgentAUM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentAUM)
                Me.columnTrailerComm = New DataColumn("TrailerComm", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrailerComm)
                Me.columnAgentTrailerComm = New DataColumn("AgentTrailerComm", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentTrailerComm)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' The final True makes this four-column unique constraint the table's primary key.
                ' Both uniqueness on insert and the Find method depend on it.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnCloseDate, Me.columnqAgentCode, Me.columnqFundCode, Me.columnqStockCode}, true))
                ' Every column rejects DBNull, so a row missing any value fails when it is added
                ' to the table.
                Me.columnCloseDate.AllowDBNull = false
                Me.columnqAgentCode.AllowDBNull = false
                ' MaxLength applies to string values only. Assigning a longer string, such as 16
                ' characters to qAgentCode, throws an ArgumentException.
                Me.columnqAgentCode.MaxLength = 15
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqCurrencyCode.AllowDBNull = false
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnAgentRank.AllowDBNull = false
                Me.columnqTrailerComType.AllowDBNull = false
                Me.columnqTrailerComType.MaxLength = 3
                Me.columnTrailerRate.AllowDBNull = false
                Me.columnTrailerFixAmt.AllowDBNull = false
                Me.columnPeriod.AllowDBNull = false
                Me.columnUnits.AllowDBNull = false
                Me.columnAgentAUM.AllowDBNull = false
                Me.columnTrailerComm.AllowDBNull = false
                Me.columnAgentTrailerComm.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_AgentTrailerHstRow() As _AgentTrailerHstRow
                ' Returns a detached typed row that has its column defaults. It does not count in
                ' Count or Find until it is passed to Add_AgentTrailerHstRow.
                Return CType(Me.NewRow,_AgentTrailerHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow calls this for every new row, which is what makes all rows of this table
                ' the typed class.
                Return New _AgentTrailerHstRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to use when it creates typed row arrays.
                Return GetType(_AgentTrailerHstRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handlers run first. The typed event then wraps the same row and action,
                ' so its listeners see the change after the untyped RowChanged listeners.
                MyBase.OnRowChanged(e)
                RaiseEvent _AgentTrailerHstRowChanged(Me, New _AgentTrailerHstRowChangeEvent(CType(e.Row,_AgentTrailerHstRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Raised before the change is committed. An exception from a handler of either
                ' event propagates to the code making the change.
                RaiseEvent _AgentTrailerHstRowChanging(Me, New _AgentTrailerHstRowChangeEvent(CType(e.Row,_AgentTrailerHstRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' By this point the row is in the Deleted state, so handlers that read its current
                ' values get DeletedRowInaccessibleException and must read the original version
                ' instead.
                RaiseEvent _AgentTrailerHstRowDeleted(Me, New _AgentTrailerHstRowChangeEvent(CType(e.Row,_AgentTrailerHstRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent _AgentTrailerHstRowDeleting(Me, New _AgentTrailerHstRowChangeEvent(CType(e.Row,_AgentTrailerHstRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_AgentTrailerHstRow(ByVal row As _AgentTrailerHstRow)
                ' Remove takes the row out of the collection at once instead of marking it
                ' Deleted. A data adapter therefore sees no delete to send for it.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' Builds the complex type that the XmlSchemaProvider attribute asks for. It is a
                ' sequence of any XML Schema content followed by one diffgram element, with
                ' attributes naming the dataset namespace and this table type.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh dataset instance supplies the namespace and the full schema without
                ' touching any live data.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded occurrence count, so the first wildcard
                ' can repeat any number of times, including zero.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram wildcard must appear at least once and, with no MaxOccurs set, at
                ' most once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_AgentTrailerHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The whole dataset schema is what goes into the set, not just this table's part.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for this target namespace, each one is
                ' compared byte for byte with the dataset schema, so the same schema is not added
                ' twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' Serializes the dataset schema once so it can be compared against each
                        ' candidate.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncates the reused buffer, so each candidate is compared only
                            ' against its own bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot match, so the byte-by-byte scan
                            ' runs only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step until the end or the first
                                ' difference. With lengths of 10 and a difference at the fourth
                                ' byte, s1 stops at position 4, which is not 10, so the next
                                ' candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already in the set, so the type is
                                    ' returned without adding anything.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early return, so both memory streams
                        ' are closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema shares the namespace or none matched byte for byte. The
                ' dataset schema is then added and the type returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _AgentAssetClassCalsavoDataTable
            Inherits TypedTableBase(Of _AgentAssetClassCalsavoRow)
            
            ''' <summary>
            ''' Builds an empty table that has its full set of columns and constraints.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_AgentAssetClassCalsavo"
                ' BeginInit and EndInit wrap InitClass, so the column and constraint setup is
                ' applied as one initialization step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table without creating any columns or calling
            ''' InitVars, so the column fields stay Nothing until they are bound. The source table
            ''' must belong to a DataSet, because its DataSet is read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale and namespace are copied only where the source
                ' overrides its dataset. Otherwise the new table keeps inheriting them from
                ' whichever dataset it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two culture objects with the same
                ' name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, whatever the dataset
                ' holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from serialized data. InitVars
                ' then binds the cached column fields to those restored columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As DataColumn
                Get
                    ' Returns the cached field. Like every accessor here, it is only valid once
                    ' InitClass or InitVars has bound the columns.
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qComAssetClassColumn() As DataColumn
                Get
                    Return Me.columnqComAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Includes rows marked Deleted until changes are accepted, the same as the
                    ' other table's Count.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentAssetClassCalsavoRow
                Get
                    ' The cast holds only for rows created by this table. An index outside 0 to
                    ' Count minus 1 throws from the row collection.
                    Return CType(Me.Rows(index),_AgentAssetClassCalsavoRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
