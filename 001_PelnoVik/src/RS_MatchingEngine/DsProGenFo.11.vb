' Defines two typed tables nested in the DsProGenFo DataSet. The first holds one row per strategy
' code, with a name, a fund count and a total NAV. The second holds one row per fund code, with a
' name, NAV, investment amount and cash balance. Each table builds its columns and primary key in
' InitClass, re-binds its cached column fields by name in InitVars, and relays the base DataTable
' row events as typed events. GetTypedTableSchema describes the table for XML serialization, and
' adds the DataSet schema to the caller's set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class ModelPortfolioOverviewDataTable
            Inherits TypedTableBase(Of ModelPortfolioOverviewRow)
            
            ''' <summary>
            ''' The DataTable base calls this when it needs a new empty table of the same kind.
            ''' Returning the typed class keeps such copies typed, so their rows are also built by
            ''' NewRowFromBuilder below.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New ModelPortfolioOverviewDataTable()
            End Function
            
            ''' <summary>
            ''' Points the cached column fields at columns that already exist, by looking each one
            ''' up by name. A name lookup that finds no column yields Nothing, so these names must
            ''' match the ones InitClass creates or the field is left unset.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqStrategyCode = MyBase.Columns("qStrategyCode")
                Me.columnStrategyName = MyBase.Columns("StrategyName")
                Me.columnNoOfFund = MyBase.Columns("NoOfFund")
                Me.columnTotalNAV = MyBase.Columns("TotalNAV")
            End Sub
            
            ''' <summary>
            ''' Creates the columns in a fixed order, which sets their ordinals: qStrategyCode is 0,
            ''' StrategyName 1, NoOfFund 2 and TotalNAV 3. It then adds the key constraint and the
            ''' per-column limits.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqStrategyCode = New DataColumn("qStrategyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStrategyCode)
                Me.columnStrategyName = New DataColumn("StrategyName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStrategyName)
                Me.columnNoOfFund = New DataColumn("NoOfFund", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNoOfFund)
                Me.columnTotalNAV = New DataColumn("TotalNAV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalNAV)
                ' The final True marks this unique constraint as the primary key, so rows can be
                ' looked up by qStrategyCode. Adding a second row with an existing code raises a
                ' ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqStrategyCode}, true))
                ' The strategy code is required, must be unique and may hold at most 50
                ' characters. A longer string is rejected with an ArgumentException when it is
                ' assigned.
                Me.columnqStrategyCode.AllowDBNull = false
                Me.columnqStrategyCode.Unique = true
                Me.columnqStrategyCode.MaxLength = 50
                ' The strategy name is also required, with a limit of 150 characters, but it does
                ' not have to be unique.
                Me.columnStrategyName.AllowDBNull = false
                Me.columnStrategyName.MaxLength = 150
                ' NoOfFund and TotalNAV can be filled while a row is still detached. Once the row
                ' is in the table, writing either column raises a ReadOnlyException.
                Me.columnNoOfFund.ReadOnly = true
                Me.columnTotalNAV.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row it
            ''' returns is detached and is not in the table until it is added.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewModelPortfolioOverviewRow() As ModelPortfolioOverviewRow
                Return CType(Me.NewRow,ModelPortfolioOverviewRow)
            End Function
            
            ''' <summary>
            ''' The base calls this factory for every row it creates, so each row in this table is a
            ''' ModelPortfolioOverviewRow and the casts in the event overrides hold.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New ModelPortfolioOverviewRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base which row class to use when it builds arrays of rows for this table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(ModelPortfolioOverviewRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so the untyped RowChanged event fires before the typed
            ''' one. The check on the event's backing field skips building event arguments when no
            ''' handler is attached.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.ModelPortfolioOverviewRowChangedEvent) Is Nothing) Then
                    RaiseEvent ModelPortfolioOverviewRowChanged(Me, New ModelPortfolioOverviewRowChangeEvent(CType(e.Row,ModelPortfolioOverviewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' This fires before a change is applied. If a handler throws an exception, it reaches
            ''' the caller and the change is not committed.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.ModelPortfolioOverviewRowChangingEvent) Is Nothing) Then
                    RaiseEvent ModelPortfolioOverviewRowChanging(Me, New ModelPortfolioOverviewRowChangeEvent(CType(e.Row,ModelPortfolioOverviewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row has been deleted. The row passed on is the deleted row, so its
            ''' current values can no longer be read.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.ModelPortfolioOverviewRowDeletedEvent) Is Nothing) Then
                    RaiseEvent ModelPortfolioOverviewRowDeleted(Me, New ModelPortfolioOverviewRowChangeEvent(CType(e.Row,ModelPortfolioOverviewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a delete is applied, with the same base-then-typed order as the other
            ''' overrides.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.ModelPortfolioOverviewRowDeletingEvent) Is Nothing) Then
                    RaiseEvent ModelPortfolioOverviewRowDeleting(Me, New ModelPortfolioOverviewRowChangeEvent(CType(e.Row,ModelPortfolioOverviewRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely, unlike Delete, which only
            ''' marks it. A removed row therefore leaves no pending deletion for a later update.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveModelPortfolioOverviewRow(ByVal row As ModelPortfolioOverviewRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table when it is serialized. The type
            ''' contains an open sequence plus two fixed attributes, and the DataSet schema itself
            ''' is registered in the given set.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is created only to read its namespace and its
                ' serializable schema.
                Dim ds As DsProGenFo = New DsProGenFo()
                ' Allows any number of elements from the XML Schema namespace, including none, so
                ' an inline schema may appear before the data. Lax processing validates those
                ' elements only when a declaration for them is known.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Requires exactly one element from the diffgram namespace, which carries the row
                ' data.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' These fixed attributes record the DataSet namespace and the table type name, so
                ' a reader can tell which typed table the content belongs to.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "ModelPortfolioOverviewDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already holds schemas for the same target namespace, each one is
                ' compared with this schema byte for byte before anything new is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written only once, into s1, and every candidate is
                        ' compared against that copy.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate is written, so bytes left over
                            ' from a longer earlier candidate cannot affect the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A byte comparison is needed only when the lengths are equal. For
                            ' example, a 900-byte candidate is skipped at once when s1 holds 904
                            ' bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream, and the loop stops at
                                ' the end of s1 or at the first mismatch. With 100-byte streams
                                ' that differ at index 40, s1 stops at position 41, so the test
                                ' below fails.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The type is
                                ' returned without adding a second copy of the same schema to the
                                ' set.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema for the namespace exists or none of them matched byte for
                ' byte, so the DataSet schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class ModelPortfolioFundListDataTable
            Inherits TypedTableBase(Of ModelPortfolioFundListRow)
            
            ''' <summary>
            ''' These fields cache the table's columns. InitClass or InitVars sets them, and the
            ''' typed properties and methods below read them instead of looking columns up by name.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnFundName As DataColumn
            
            Private columnNAV As DataColumn
            
            Private columnInvestmentAmt As DataColumn
            
            Private columnCashBalance As DataColumn
            
            ''' <summary>
            ''' The table name is set before InitClass runs. BeginInit and EndInit keep the table in
            ''' its initialization state while the columns and constraints are being set up.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "ModelPortfolioFundList"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table but creates no columns, so the column
            ''' fields stay Nothing until InitVars runs against columns that exist. The source table
            ''' must belong to a DataSet, because its DataSet is read without a null check.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source differs from
                ' its DataSet. Otherwise the new table keeps following whatever DataSet it later
                ' joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, not by object identity.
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
            ''' The base constructor restores the columns from the serialized data. InitVars then
            ''' re-binds the cached fields to those restored columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties expose the cached DataColumn objects, for example for building
            ''' expressions, sorting or binding without naming columns as strings.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAVColumn() As DataColumn
                Get
                    Return Me.columnNAV
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InvestmentAmtColumn() As DataColumn
                Get
                    Return Me.columnInvestmentAmt
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashBalanceColumn() As DataColumn
                Get
                    Return Me.columnCashBalance
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the same value as Rows.Count. Browsable(False) keeps it out of designer
            ''' property lists.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The index is zero-based and is passed straight to Rows, so an index outside zero to
            ''' Count minus one raises an exception there.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As ModelPortfolioFundListRow
                Get
                    Return CType(Me.Rows(index),ModelPortfolioFundListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only by the row-event overrides below, after the
            ''' matching base event.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ModelPortfolioFundListRowChanging As ModelPortfolioFundListRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ModelPortfolioFundListRowChanged As ModelPortfolioFundListRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ModelPortfolioFundListRowDeleting As ModelPortfolioFundListRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event ModelPortfolioFundListRowDeleted As ModelPortfolioFundListRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewModelPortfolioFundListRow on this table. A row that
            ''' already belongs to a table, or a duplicate qFundCode, causes Rows.Add to throw.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddModelPortfolioFundListRow(ByVal row As ModelPortfolioFundListRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The values are placed by position, matching the column order in InitClass. For
            ''' example, passing "F1", "Fund One", 1.5D, 1000.0 and 0.0 sets qFundCode, FundName,
            ''' NAV, InvestmentAmt and CashBalance in that order.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddModelPortfolioFundListRow(ByVal qFundCode As String, ByVal FundName As String, ByVal NAV As Decimal, ByVal InvestmentAmt As Double, ByVal CashBalance As Double) As ModelPortfolioFundListRow
                Dim rowModelPortfolioFundListRow As ModelPortfolioFundListRow = CType(Me.NewRow,ModelPortfolioFundListRow)
                Dim columnValuesArray() As Object = New Object() {qFundCode, FundName, NAV, InvestmentAmt, CashBalance}
                ' ItemArray is assigned while the row is still detached, so the read-only NAV,
                ' InvestmentAmt and CashBalance columns accept these values.
                rowModelPortfolioFundListRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowModelPortfolioFundListRow)
                Return rowModelPortfolioFundListRow
            End Function
            
            ''' <summary>
            ''' Looks up the row through the primary key that InitClass defines on qFundCode.
            ''' Returns Nothing when no row has that code.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFundCode(ByVal qFundCode As String) As ModelPortfolioFundListRow
                Return CType(Me.Rows.Find(New Object() {qFundCode}),ModelPortfolioFundListRow)
            End Function
            
            ''' <summary>
            ''' The base copies the table, and InitVars then points the cached fields at the clone's
            ''' own columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As ModelPortfolioFundListDataTable = CType(MyBase.Clone,ModelPortfolioFundListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base create empty copies as this typed table rather than a plain DataTable.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New ModelPortfolioFundListDataTable()
            End Function
            
            ''' <summary>
            ''' Re-binds the cached fields by column name. The five names must match those used in
            ''' InitClass, or the lookup leaves a field Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnNAV = MyBase.Columns("NAV")
                Me.columnInvestmentAmt = MyBase.Columns("InvestmentAmt")
                Me.columnCashBalance = MyBase.Columns("CashBalance")
            End Sub
            
            ''' <summary>
            ''' The column order here, with ordinals 0 to 4, is the order
            ''' AddModelPortfolioFundListRow relies on for its values array. NAV is Decimal, while
            ''' InvestmentAmt and CashBalance are Double.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnNAV = New DataColumn("NAV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAV)
                Me.columnInvestmentAmt = New DataColumn("InvestmentAmt", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInvestmentAmt)
                Me.columnCashBalance = New DataColumn("CashBalance", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashBalance)
                ' qFundCode becomes the primary key, which FindByqFundCode depends on. Adding a
                ' duplicate code raises a ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFundCode}, true))
                ' The fund code is required, unique and limited to 15 characters.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.Unique = true
                Me.columnqFundCode.MaxLength = 15
                ' The fund name is required and limited to 350 characters.
                Me.columnFundName.AllowDBNull = false
                Me.columnFundName.MaxLength = 350
                ' All three numeric columns are read-only once a row is in the table, so changing
                ' them after that raises a ReadOnlyException.
                Me.columnNAV.ReadOnly = true
                Me.columnInvestmentAmt.ReadOnly = true
                Me.columnCashBalance.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row. It has to be passed to AddModelPortfolioFundListRow
            ''' before it counts as part of the table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewModelPortfolioFundListRow() As ModelPortfolioFundListRow
                Return CType(Me.NewRow,ModelPortfolioFundListRow)
            End Function
            
            ''' <summary>
            ''' Every row the base builds for this table is created here, which keeps the casts in
            ''' the event overrides valid.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New ModelPortfolioFundListRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base when it allocates arrays of rows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(ModelPortfolioFundListRow)
            End Function
            
            ''' <summary>
            ''' The base RowChanged handlers run first. The typed event is raised only when a
            ''' handler is attached.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.ModelPortfolioFundListRowChangedEvent) Is Nothing) Then
                    RaiseEvent ModelPortfolioFundListRowChanged(Me, New ModelPortfolioFundListRowChangeEvent(CType(e.Row,ModelPortfolioFundListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' An exception thrown by a handler of this event stops the pending change from being
            ''' applied.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.ModelPortfolioFundListRowChangingEvent) Is Nothing) Then
                    RaiseEvent ModelPortfolioFundListRowChanging(Me, New ModelPortfolioFundListRowChangeEvent(CType(e.Row,ModelPortfolioFundListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a delete. Only the deleted row's original values remain readable at
            ''' this point.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.ModelPortfolioFundListRowDeletedEvent) Is Nothing) Then
                    RaiseEvent ModelPortfolioFundListRowDeleted(Me, New ModelPortfolioFundListRowChangeEvent(CType(e.Row,ModelPortfolioFundListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a delete, after the base RowDeleting event.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.ModelPortfolioFundListRowDeletingEvent) Is Nothing) Then
                    RaiseEvent ModelPortfolioFundListRowDeleting(Me, New ModelPortfolioFundListRowChangeEvent(CType(e.Row,ModelPortfolioFundListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection entirely, rather than marking it deleted, so no
            ''' deletion remains pending for it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveModelPortfolioFundListRow(ByVal row As ModelPortfolioFundListRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
