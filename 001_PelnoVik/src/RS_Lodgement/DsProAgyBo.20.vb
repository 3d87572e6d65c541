' Defines strongly typed DataTable classes nested in the DsProAgyBo DataSet: a commission chart
' table whose rows are keyed by EffectiveDate, qCommAssetClass, qAgentComCategory and Rank, and a
' history table holding agent codes and ranks. InitClass builds the columns, length limits and the
' four-column primary key. InitVars rebinds the cached column fields by name after deserialization
' or cloning, when InitClass does not run. Rows are created through NewRow, which routes to
' NewRowFromBuilder, so the typed casts in the indexer, Find and the row events hold.
' GetTypedTableSchema describes a table to XML serialization as inline schema plus diffgram, and
' adds the DataSet schema to the caller's schema set when no matching copy is found there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _AgentCommChartCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AgentCommChartCalsavoRow)
            
            ''' <summary>
            ''' Builds a table that mirrors another table's settings but none of its columns or
            ''' rows. CaseSensitive, Locale and Namespace are copied only when the source overrides
            ''' its own DataSet, so otherwise this table keeps following the DataSet it joins. The
            ''' source table must belong to a DataSet, because table.DataSet is dereferenced in each
            ''' comparison and Nothing there would throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString rather than by
                ' reference, so two separate objects for the same culture count as equal and
                ' nothing is copied.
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
            ''' The base constructor restores columns, constraints and rows from the serialized data
            ''' without running InitClass. InitVars must follow to point the column fields at the
            ''' restored columns, or the typed column properties would return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column properties return fields filled by InitClass or InitVars; on a table
            ''' built by the Friend constructor they stay Nothing until InitVars runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EffectiveDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEffectiveDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCommAssetClassColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCommAssetClass
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentComCategoryColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentComCategory
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RankColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRank
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CalcBasisColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCalcBasis
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count, which includes rows marked Deleted until their changes are
            ''' accepted; Browsable(false) keeps it out of designer property grids.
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
            ''' Default property, so table(i) yields a typed row; an index outside 0 to Count-1
            ''' throws from Rows, and the cast succeeds because NewRowFromBuilder creates this row
            ''' type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentCommChartCalsavoRow
                Get
                    Return CType(Me.Rows(index),_AgentCommChartCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Add checks the row against the constraints from InitClass. A DBNull field, or a
            ''' row whose EffectiveDate, qCommAssetClass, qAgentComCategory and Rank all equal an
            ''' existing row's, makes it throw and leaves the table unchanged. The row must come
            ''' from this table's NewRow and must not already be in a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_AgentCommChartCalsavoRow(ByVal row As _AgentCommChartCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_AgentCommChartCalsavoRow(ByVal EffectiveDate As Date, ByVal qCommAssetClass As String, ByVal qAgentComCategory As String, ByVal Rank As Integer, ByVal OvrRate As Double, ByVal CalcBasis As String, ByVal KeyInBy As String, ByVal KeyInDate As Date) As _AgentCommChartCalsavoRow
                Dim row_AgentCommChartCalsavoRow As _AgentCommChartCalsavoRow = CType(Me.NewRow,_AgentCommChartCalsavoRow)
                ' Values are placed by position, so their order must match the order in which
                ' InitClass adds the columns; reordering either side would put values into the
                ' wrong fields or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {EffectiveDate, qCommAssetClass, qAgentComCategory, Rank, OvrRate, CalcBasis, KeyInBy, KeyInDate}
                ' ItemArray converts and checks each value as it is assigned, so an over-long
                ' string, such as a four-character qCommAssetClass against its limit of 3, throws
                ' here before Rows.Add is reached.
                row_AgentCommChartCalsavoRow.ItemArray = columnValuesArray
                ' If Rows.Add throws on a duplicate key or a null, the row is never returned and
                ' stays detached from the table.
                Me.Rows.Add(row_AgentCommChartCalsavoRow)
                Return row_AgentCommChartCalsavoRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches the primary key set by the UniqueConstraint in InitClass, so the
            ''' four values must be given in key order: EffectiveDate, qCommAssetClass,
            ''' qAgentComCategory, Rank. A key with no row yields Nothing, which the cast passes
            ''' through. For example, with rows ranked 1 and 2 under one date, asset class and
            ''' category, a lookup with Rank 3 returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByEffectiveDateqCommAssetClassqAgentComCategoryRank(ByVal EffectiveDate As Date, ByVal qCommAssetClass As String, ByVal qAgentComCategory As String, ByVal Rank As Integer) As _AgentCommChartCalsavoRow
                Return CType(Me.Rows.Find(New Object() {EffectiveDate, qCommAssetClass, qAgentComCategory, Rank}),_AgentCommChartCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but not the rows into a table made by
            ''' CreateInstance. InitVars then looks the columns up by name in the clone, so its
            ''' typed properties refer to the clone's columns rather than this table's.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As _AgentCommChartCalsavoDataTable = CType(MyBase.Clone,_AgentCommChartCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base operations that need a new table of this kind, such as Clone, produce an
            ''' _AgentCommChartCalsavoDataTable instead of a plain DataTable; the cast in Clone
            ''' depends on it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New _AgentCommChartCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Binds the fields by column name, so these names must stay identical to those in
            ''' InitClass. A name not found in Columns leaves that field Nothing instead of
            ''' throwing, and the failure then shows up later as a null column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnEffectiveDate = MyBase.Columns("EffectiveDate")
                Me.columnqCommAssetClass = MyBase.Columns("qCommAssetClass")
                Me.columnqAgentComCategory = MyBase.Columns("qAgentComCategory")
                Me.columnRank = MyBase.Columns("Rank")
                Me.columnOvrRate = MyBase.Columns("OvrRate")
                Me.columnCalcBasis = MyBase.Columns("CalcBasis")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
            ''' <summary>
            ''' The order of the Columns.Add calls fixes the ItemArray order that the value-list Add
            ''' overload relies on; inserting or moving a column here shifts every later position.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnEffectiveDate = New Global.System.Data.DataColumn("EffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEffectiveDate)
                Me.columnqCommAssetClass = New Global.System.Data.DataColumn("qCommAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCommAssetClass)
                Me.columnqAgentComCategory = New Global.System.Data.DataColumn("qAgentComCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentComCategory)
                Me.columnRank = New Global.System.Data.DataColumn("Rank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRank)
                Me.columnOvrRate = New Global.System.Data.DataColumn("OvrRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOvrRate)
                Me.columnCalcBasis = New Global.System.Data.DataColumn("CalcBasis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCalcBasis)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' The final True makes this constraint the table's primary key, which Rows.Find
                ' uses. Two rows may share any three of the key columns as long as the fourth
                ' differs, e.g. the same date, asset class and category with Rank 1 and Rank 2.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEffectiveDate, Me.columnqCommAssetClass, Me.columnqAgentComCategory, Me.columnRank}, true))
                Me.columnEffectiveDate.AllowDBNull = false
                Me.columnqCommAssetClass.AllowDBNull = false
                ' String limits are 3 characters for qCommAssetClass, 15 for qAgentComCategory, 10
                ' for CalcBasis and 50 for KeyInBy. A longer value throws when it is assigned to
                ' the row, not when the row is added.
                Me.columnqCommAssetClass.MaxLength = 3
                Me.columnqAgentComCategory.AllowDBNull = false
                Me.columnqAgentComCategory.MaxLength = 15
                Me.columnRank.AllowDBNull = false
                ' All eight columns reject DBNull. A row made by New_AgentCommChartCalsavoRow must
                ' have every field set before Rows.Add accepts it.
                Me.columnOvrRate.AllowDBNull = false
                Me.columnCalcBasis.AllowDBNull = false
                Me.columnCalcBasis.MaxLength = 10
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_AgentCommChartCalsavoRow() As _AgentCommChartCalsavoRow
                Return CType(Me.NewRow,_AgentCommChartCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow routes through here, so every row in this table is an
                ' _AgentCommChartCalsavoRow. The CType casts elsewhere depend on that.
                Return New _AgentCommChartCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which class its rows use, so row arrays it creates internally
            ''' are typed as _AgentCommChartCalsavoRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_AgentCommChartCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so DataTable.RowChanged subscribers see the change
            ''' before the typed event fires. e.Action tells handlers whether the row was added,
            ''' changed, committed or rolled back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent _AgentCommChartCalsavoRowChanged(Me, New _AgentCommChartCalsavoRowChangeEvent(CType(e.Row,_AgentCommChartCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Changing fires before the change is applied, so a handler that throws stops the add
            ''' or edit. As in the other overrides, the base event is raised before the typed one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent _AgentCommChartCalsavoRowChanging(Me, New _AgentCommChartCalsavoRowChangeEvent(CType(e.Row,_AgentCommChartCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Deleted fires after the deletion has been applied, so the row's current values may
            ''' no longer be readable in the handler.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent _AgentCommChartCalsavoRowDeleted(Me, New _AgentCommChartCalsavoRowChangeEvent(CType(e.Row,_AgentCommChartCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Deleting fires before the row is deleted, so a handler that throws leaves the row in
            ''' place.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent _AgentCommChartCalsavoRowDeleting(Me, New _AgentCommChartCalsavoRowChangeEvent(CType(e.Row,_AgentCommChartCalsavoRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection instead of only marking it Deleted
            ''' as row.Delete would, so no pending deletion remains in the table. The row must
            ''' belong to this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_AgentCommChartCalsavoRow(ByVal row As _AgentCommChartCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Static schema provider that builds the XML type for the table. It holds a sequence
            ''' made of an optional, repeatable element from the XML Schema namespace carrying the
            ''' inline schema, followed by one required diffgram element, both processed laxly. The
            ''' fixed namespace and tableTypeName attributes identify the DataSet and the table
            ''' class to the reader.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProAgyBo supplies the DataSet namespace and its full schema; no rows
                ' from this table are involved.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_AgentCommChartCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Before adding, each schema already in xs under the same target namespace is
                ' serialized and compared with this one; on a match the type is returned without
                ' adding dsSchema again.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 is written once with this DataSet's schema. s2 is truncated with
                        ' SetLength(0) and rewritten for each candidate, so bytes from an earlier,
                        ' longer candidate cannot remain at its end.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first, so a candidate of 4,210 bytes against an
                            ' s1 of 4,198 is skipped without reading bytes. Equal lengths lead to
                            ' a byte-by-byte read of both streams from position 0.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty because the condition does the work: each
                                ' pass reads one byte from each stream, stopping at a differing
                                ' pair or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, and the type is
                                ' returned without adding the schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams whether a match returns
                        ' from inside the loop, the loop falls through, or a Write throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs held no schema under this namespace or none matched, so the
                ' DataSet schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _AgentMasterHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AgentMasterHstRow)
            
            ''' <summary>
            ''' Unlike the Friend and deserialization constructors, this one builds the schema
            ''' itself. The table name is set first, and InitClass runs between BeginInit and
            ''' EndInit, so setup that the table defers while initializing is applied together at
            ''' EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table is known by this name inside the DataSet and in XML; the Friend
                ' constructor takes the name from its source table instead.
                Me.TableName = "_AgentMasterHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies the source table's name, prefix and minimum capacity, and copies
            ''' CaseSensitive, Locale and Namespace only where the source overrides its DataSet. It
            ''' sets no columns or column fields, and the source must belong to a DataSet for the
            ''' comparisons to run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
            ''' InitVars rebinds the column fields once the base has restored the serialized
            ''' columns, as in the commission chart table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' HistoryDate and the code and rank columns below are exposed as column objects for
            ''' expressions, sorting or binding. Each returns Nothing until InitClass or InitVars
            ''' has assigned its field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCommAssetClassColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCommAssetClass
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCommCatColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundCommCat
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSubAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqSubAgentCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qLstLinkAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqLstLinkAgentCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgentRankColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAgentRank
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubAgentRankColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubAgentRank
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
