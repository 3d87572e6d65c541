' Defines two typed ADO.NET tables nested in the DsProGenAc dataset: a holdings table keyed by
' value date and fund code, and a table whose name matches the sp_GetACPoolDetails procedure and
' which holds pool figures per fund. The holdings table's InitClass builds its columns, key and
' null and length rules, and its row-event overrides raise typed events carrying the same row and
' action. GetTypedTableSchema describes the table for XML serialization and adds the dataset
' schema to the caller's set unless a byte-identical copy is already there. The pool-details table
' keeps cached DataColumn fields that InitVars fills by column name, so every constructor or clone
' path that rebuilds columns must run InitVars afterwards or the column properties return Nothing.
' Option Strict Off allows implicit narrowing conversions and late binding in this file.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema

Namespace RS_AssetClassPricingService
    
    Partial Public Class DsProGenAc
        Inherits DataSet
        
        Partial Public Class BoAAAACAssetUnitHoldingHstDataTable
            Inherits TypedTableBase(Of BoAAAACAssetUnitHoldingHstRow)
            
            ''' <summary>
            ''' Builds the holdings schema in one pass: each column is created with its CLR type and
            ''' element mapping, then added, so the order of the Add calls fixes the column
            ''' positions used by ItemArray.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' ValueDate and uFundCode are created first because the key constraint added after
                ' the columns is built from these two.
                Me.columnValueDate = New DataColumn("ValueDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnuFundCode = New DataColumn("uFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnuFundCode)
                ' CashPool and Pool2 through Pool10 are ten Decimal columns, so values assigned to
                ' them are converted to Decimal by the column.
                Me.columnCashPool = New DataColumn("CashPool", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCashPool)
                Me.columnPool2 = New DataColumn("Pool2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool2)
                Me.columnPool3 = New DataColumn("Pool3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool3)
                Me.columnPool4 = New DataColumn("Pool4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool4)
                Me.columnPool5 = New DataColumn("Pool5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool5)
                Me.columnPool6 = New DataColumn("Pool6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool6)
                Me.columnPool7 = New DataColumn("Pool7", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool7)
                Me.columnPool8 = New DataColumn("Pool8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool8)
                Me.columnPool9 = New DataColumn("Pool9", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool9)
                Me.columnPool10 = New DataColumn("Pool10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPool10)
                ' ExtraPool is a String rather than a Decimal like the numbered pools, and further
                ' down it gets a length cap equal to Integer.MaxValue.
                Me.columnExtraPool = New DataColumn("ExtraPool", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtraPool)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True makes this composite unique constraint the table's primary key, so
                ' the pair ValueDate plus uFundCode must be unique. For example, adding a second
                ' row for the same date and fund code "F1" raises a ConstraintException, while the
                ' same fund on a different date is accepted.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnValueDate, Me.columnuFundCode}, true))
                ' Every one of the fifteen columns disallows DBNull, so a row must have every
                ' field set before it is added; otherwise adding it raises NoNullAllowedException.
                Me.columnValueDate.AllowDBNull = false
                Me.columnuFundCode.AllowDBNull = false
                ' Assigning a fund code longer than 15 characters raises an ArgumentException at
                ' assignment time rather than when the row is saved.
                Me.columnuFundCode.MaxLength = 15
                Me.columnCashPool.AllowDBNull = false
                Me.columnPool2.AllowDBNull = false
                Me.columnPool3.AllowDBNull = false
                Me.columnPool4.AllowDBNull = false
                Me.columnPool5.AllowDBNull = false
                Me.columnPool6.AllowDBNull = false
                Me.columnPool7.AllowDBNull = false
                Me.columnPool8.AllowDBNull = false
                Me.columnPool9.AllowDBNull = false
                Me.columnPool10.AllowDBNull = false
                Me.columnExtraPool.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so in practice ExtraPool has no length limit.
                Me.columnExtraPool.MaxLength = 2147483647
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy accepts at most 20 characters and, like every other column, cannot be
                ' null.
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row built through NewRowFromBuilder; it is not in Rows
            ''' until the caller fills every non-null column and adds it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAACAssetUnitHoldingHstRow() As BoAAAACAssetUnitHoldingHstRow
                Return CType(Me.NewRow,BoAAAACAssetUnitHoldingHstRow)
            End Function
            
            ''' <summary>
            ''' This override is what makes NewRow produce the typed row class; without it the cast
            ''' in NewBoAAAACAssetUnitHoldingHstRow would fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New BoAAAACAssetUnitHoldingHstRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to use when it creates arrays of rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(BoAAAACAssetUnitHoldingHstRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first so ordinary RowChanged subscribers see the change before
            ''' the typed event is raised with the same row and action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent BoAAAACAssetUnitHoldingHstRowChanged(Me, New BoAAAACAssetUnitHoldingHstRowChangeEvent(CType(e.Row,BoAAAACAssetUnitHoldingHstRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' RowChanging fires before the change is committed; an exception thrown by a handler
            ''' of either event propagates and aborts the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent BoAAAACAssetUnitHoldingHstRowChanging(Me, New BoAAAACAssetUnitHoldingHstRowChangeEvent(CType(e.Row,BoAAAACAssetUnitHoldingHstRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Deleted fires after the row state becomes Deleted, so handlers should not read
            ''' current values from the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent BoAAAACAssetUnitHoldingHstRowDeleted(Me, New BoAAAACAssetUnitHoldingHstRowChangeEvent(CType(e.Row,BoAAAACAssetUnitHoldingHstRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Deleting fires before the row is marked, so handlers can still read its values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent BoAAAACAssetUnitHoldingHstRowDeleting(Me, New BoAAAACAssetUnitHoldingHstRowChangeEvent(CType(e.Row,BoAAAACAssetUnitHoldingHstRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table entirely instead of marking it Deleted,
            ''' so no delete is left pending for a later update.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAACAssetUnitHoldingHstRow(ByVal row As BoAAAACAssetUnitHoldingHstRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table: a sequence of any number of elements from
            ''' the XML Schema namespace followed by one required element from the diffgram
            ''' namespace, plus fixed attributes giving the dataset namespace and the table type
            ''' name. It also makes sure the dataset schema is present in the set passed in.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
                ' A fresh dataset is created only to read its namespace and serializable schema.
                Dim ds As DsProGenAc = New DsProGenAc
                Dim any1 As XmlSchemaAny = New XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue as MaxOccurs is how the schema object model expresses an
                ' unbounded count.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoAAAACAssetUnitHoldingHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas under the same target namespace, each is
                ' compared with the dataset schema byte for byte, and the method returns without
                ' adding only if an identical one is found.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream
                    Dim s2 As MemoryStream = New MemoryStream
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is cleared for every candidate so bytes from a longer earlier
                            ' schema cannot remain after a shorter one is written.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for schemas that cannot
                            ' be equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end of s1 or at the
                                ' first differing byte; the lengths are equal, so s2 cannot end
                                ' first.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position reaches the end only when all bytes matched. For two
                                ' 300-byte schemas that differ at byte 120, the loop stops at
                                ' position 120, so the next candidate is tried instead.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on the early return and on the
                        ' normal path alike.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no identical schema matched, so a
                ' different schema with the same namespace still leads to the dataset schema being
                ' added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_GetACPoolDetailsDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetACPoolDetailsRow)
            
            ''' <summary>
            ''' Cached column references for the pool-details table; InitVars fills them by name and
            ''' the column properties return them.
            ''' </summary>
            Private columnPools As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnPoolValue As Global.System.Data.DataColumn
            
            Private columnMarketValue As Global.System.Data.DataColumn
            
            Private columnCashValue As Global.System.Data.DataColumn
            
            Private columnCapital As Global.System.Data.DataColumn
            
            Private columnTotPoolTV As Global.System.Data.DataColumn
            
            Private columnPoolRatio As Global.System.Data.DataColumn
            
            Private columnPoolPrice As Global.System.Data.DataColumn
            
            Private columnUnit As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Names the table, then runs InitClass between BeginInit and EndInit so schema work is
            ''' done while the table is in its initializing state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetACPoolDetails"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table settings from an existing table, but copies case sensitivity, locale
            ''' and namespace only where they differ from its dataset, so values inherited from the
            ''' dataset stay inherited. Columns and rows are not copied, and a table with no DataSet
            ''' raises NullReferenceException here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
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
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the columns from serialized data, so only InitVars is
            ''' needed to rebind the cached fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns its cached field, which is Nothing until InitVars or
            ''' InitClass has set it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PoolsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPools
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
            Public ReadOnly Property PoolValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPoolValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CashValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCashValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapitalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCapital
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotPoolTVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotPoolTV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PoolRatioColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPoolRatio
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PoolPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPoolPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnit
                End Get
            End Property
            
            ''' <summary>
            ''' Count is Rows.Count; Browsable(False) keeps it out of designer property grids.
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
            ''' Returns the row at a zero-based position cast to the typed row; an index outside 0
            ''' to Count - 1 throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetACPoolDetailsRow
                Get
                    Return CType(Me.Rows(index),sp_GetACPoolDetailsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised with the typed row and action of each change.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetACPoolDetailsRowChanging As sp_GetACPoolDetailsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetACPoolDetailsRowChanged As sp_GetACPoolDetailsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetACPoolDetailsRowDeleting As sp_GetACPoolDetailsRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetACPoolDetailsRowDeleted As sp_GetACPoolDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that must come from this table's NewRow; a row that already belongs to a
            ''' table is rejected with an ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetACPoolDetailsRow(ByVal row As sp_GetACPoolDetailsRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are placed by position, so the argument order must match the column order.
            ''' For example, Pools "P1", qFundCode "F1", PoolValue 100D, and so on down to Unit 2.5
            ''' fill columns 0 through 9; PoolRatio, PoolPrice and Unit are Double, while the five
            ''' value columns are Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetACPoolDetailsRow(ByVal Pools As String, ByVal qFundCode As String, ByVal PoolValue As Decimal, ByVal MarketValue As Decimal, ByVal CashValue As Decimal, ByVal Capital As Decimal, ByVal TotPoolTV As Decimal, ByVal PoolRatio As Double, ByVal PoolPrice As Double, ByVal Unit As Double) As sp_GetACPoolDetailsRow
                Dim rowsp_GetACPoolDetailsRow As sp_GetACPoolDetailsRow = CType(Me.NewRow,sp_GetACPoolDetailsRow)
                Dim columnValuesArray() As Object = New Object() {Pools, qFundCode, PoolValue, MarketValue, CashValue, Capital, TotPoolTV, PoolRatio, PoolPrice, Unit}
                rowsp_GetACPoolDetailsRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_GetACPoolDetailsRow)
                Return rowsp_GetACPoolDetailsRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but not the rows; InitVars then rebinds the cached
            ''' fields to the columns held in the clone's own Columns collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As sp_GetACPoolDetailsDataTable = CType(MyBase.Clone,sp_GetACPoolDetailsDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base table calls CreateInstance when cloning, so copies come back as this typed
            ''' class rather than a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_GetACPoolDetailsDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name; a name not present yields Nothing rather than an
            ''' exception, so renaming a column without updating this list leaves that property
            ''' returning Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnPools = MyBase.Columns("Pools")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnPoolValue = MyBase.Columns("PoolValue")
                Me.columnMarketValue = MyBase.Columns("MarketValue")
                Me.columnCashValue = MyBase.Columns("CashValue")
                Me.columnCapital = MyBase.Columns("Capital")
                Me.columnTotPoolTV = MyBase.Columns("TotPoolTV")
                Me.columnPoolRatio = MyBase.Columns("PoolRatio")
                Me.columnPoolPrice = MyBase.Columns("PoolPrice")
                Me.columnUnit = MyBase.Columns("Unit")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
