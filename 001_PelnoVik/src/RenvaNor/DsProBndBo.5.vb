' Defines two strongly typed tables inside the DsProBndBo data set. One holds a bond stock view
' with twenty typed columns; the other, sp_ECLUpdateMstSPPI, gets its columns from its own
' InitClass. Each table creates its columns in InitClass and keeps them in fields, and InitVars
' rebinds those fields by name after cloning or deserialization. NewRowFromBuilder is overridden
' so the rows a table makes are its typed row class, which lets the casts elsewhere succeed. Row
' change notifications run through the base handlers first and are then raised again as typed
' events. GetTypedTableSchema adds the data set schema to an XML schema set only when no
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization
Imports System.ComponentModel

Namespace RenvaNor
    
    Partial Public Class DsProBndBo
        Inherits DataSet
        
        Partial Public Class sp_GetBndMstStockViewDataTable
            Inherits TypedTableBase(Of sp_GetBndMstStockViewRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base handler has run; the argument carries the
            ''' deleted row as the typed row class together with the action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetBndMstStockViewRowDeleted As sp_GetBndMstStockViewRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Add rejects a row that already belongs to a table, so the row must be detached
            ''' and created by this table, for example through Newsp_GetBndMstStockViewRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetBndMstStockViewRow(ByVal row As sp_GetBndMstStockViewRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from all twenty values and adds it. The values are assigned by
            ''' position, so the parameter order must stay the same as the column order created in
            ''' InitClass. Five of the values (MarketValueSC, Price, PurchaseYTM, ValueYTM, PVBP)
            ''' are Double, while the other money amounts are Decimal.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_GetBndMstStockViewRow( _
                        ByVal MaturityDate As Date,  _
                        ByVal qFundCode As String,  _
                        ByVal FundName As String,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal MarketValueSC As Double,  _
                        ByVal MarketValueFC As Decimal,  _
                        ByVal CostFC As Decimal,  _
                        ByVal CostSC As Decimal,  _
                        ByVal AvgCost As Decimal,  _
                        ByVal AvgCostSC As Decimal,  _
                        ByVal Price As Double,  _
                        ByVal UnGnL As Decimal,  _
                        ByVal TTrade As Integer,  _
                        ByVal PurchaseYTM As Double,  _
                        ByVal ValueYTM As Double,  _
                        ByVal AccruedInterest As Decimal,  _
                        ByVal PurchaseDate As Date,  _
                        ByVal Tenor As Integer,  _
                        ByVal PVBP As Double,  _
                        ByVal FundCurrency As String) As sp_GetBndMstStockViewRow
                ' The cast succeeds because NewRow creates the row through NewRowFromBuilder. The
                ' row stays detached from the table until Rows.Add below.
                Dim rowsp_GetBndMstStockViewRow As sp_GetBndMstStockViewRow = CType(Me.NewRow,sp_GetBndMstStockViewRow)
                ' Element 0 goes to MaturityDate, element 4 (MarketValueSC) goes to the fifth
                ' column, and so on. If a column is inserted in InitClass without updating this
                ' array, every later value shifts into the wrong column or fails type conversion.
                Dim columnValuesArray() As Object = New Object() {MaturityDate, qFundCode, FundName, UnitFaceValue, MarketValueSC, MarketValueFC, CostFC, CostSC, AvgCost, AvgCostSC, Price, UnGnL, TTrade, PurchaseYTM, ValueYTM, AccruedInterest, PurchaseDate, Tenor, PVBP, FundCurrency}
                ' Column constraints apply when ItemArray is set. For example, a qFundCode longer
                ' than 15 characters or a FundCurrency longer than 3 characters is rejected here,
                ' before the row reaches the table.
                rowsp_GetBndMstStockViewRow.ItemArray = columnValuesArray
                ' Adding the row attaches it and goes through OnRowChanging and OnRowChanged, so
                ' handlers of the typed events see the new row.
                Me.Rows.Add(rowsp_GetBndMstStockViewRow)
                Return rowsp_GetBndMstStockViewRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a fresh instance from CreateInstance, but the
            ''' column fields of that instance are still unset.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_GetBndMstStockViewDataTable = CType(MyBase.Clone,sp_GetBndMstStockViewDataTable)
                ' Rebinds the column fields to the clone's own columns. Without this step, the
                ' typed accessors of the clone would have no column to read or write.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base class create copies of this typed table instead of a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_GetBndMstStockViewDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name, so these names must match the ones given in InitClass
            ''' exactly. A name that does not match leaves its field unset and breaks every access
            ''' through that field.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
                Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnAvgCost = MyBase.Columns("AvgCost")
                Me.columnAvgCostSC = MyBase.Columns("AvgCostSC")
                Me.columnPrice = MyBase.Columns("Price")
                Me.columnUnGnL = MyBase.Columns("UnGnL")
                Me.columnTTrade = MyBase.Columns("TTrade")
                Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
                Me.columnValueYTM = MyBase.Columns("ValueYTM")
                Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnTenor = MyBase.Columns("Tenor")
                Me.columnPVBP = MyBase.Columns("PVBP")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            End Sub
            
            ''' <summary>
            ''' Creates the columns once, at construction. The order of the Columns.Add calls fixes
            ''' the positions that the twenty-value Add overload relies on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnMarketValueSC = New DataColumn("MarketValueSC", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnAvgCost = New DataColumn("AvgCost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAvgCost)
                Me.columnAvgCostSC = New DataColumn("AvgCostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAvgCostSC)
                Me.columnPrice = New DataColumn("Price", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                Me.columnUnGnL = New DataColumn("UnGnL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnGnL)
                Me.columnTTrade = New DataColumn("TTrade", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTTrade)
                Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnValueYTM = New DataColumn("ValueYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueYTM)
                Me.columnAccruedInterest = New DataColumn("AccruedInterest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnTenor = New DataColumn("Tenor", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTenor)
                Me.columnPVBP = New DataColumn("PVBP", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPVBP)
                Me.columnFundCurrency = New DataColumn("FundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                ' AllowDBNull false on MaturityDate, qFundCode, UnitFaceValue, the cost columns,
                ' both YTM columns, AccruedInterest and PurchaseDate means a row cannot be stored
                ' with DBNull in any of those columns.
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnFundName.MaxLength = 350
                Me.columnUnitFaceValue.AllowDBNull = false
                ' MarketValueSC, MarketValueFC, AvgCost, AvgCostSC, Price, UnGnL, TTrade, Tenor
                ' and PVBP are read-only. Code that edits stored rows must not set these columns.
                Me.columnMarketValueSC.ReadOnly = true
                Me.columnMarketValueFC.ReadOnly = true
                Me.columnCostFC.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnAvgCost.ReadOnly = true
                Me.columnAvgCostSC.ReadOnly = true
                Me.columnPrice.ReadOnly = true
                Me.columnUnGnL.ReadOnly = true
                Me.columnTTrade.ReadOnly = true
                Me.columnPurchaseYTM.AllowDBNull = false
                Me.columnValueYTM.AllowDBNull = false
                Me.columnAccruedInterest.AllowDBNull = false
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnTenor.ReadOnly = true
                Me.columnPVBP.ReadOnly = true
                ' FundCurrency is limited to 3 characters and may be null. FundName allows up to
                ' 350 characters.
                Me.columnFundCurrency.MaxLength = 3
            End Sub
            
            ''' <summary>
            ''' The returned row is detached. It must be filled and then passed to
            ''' Addsp_GetBndMstStockViewRow(row) before the table counts it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetBndMstStockViewRow() As sp_GetBndMstStockViewRow
                Return CType(Me.NewRow,sp_GetBndMstStockViewRow)
            End Function
            
            ''' <summary>
            ''' Every row this table creates passes through here, which is why the casts of NewRow
            ''' and e.Row to the typed row class succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_GetBndMstStockViewRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it when it creates typed
            ''' row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_GetBndMstStockViewRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so the untyped RowChanged subscribers are notified
            ''' before the typed event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent sp_GetBndMstStockViewRowChanged(Me, New sp_GetBndMstStockViewRowChangeEvent(CType(e.Row,sp_GetBndMstStockViewRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the change is committed, after the base RowChanging handlers have run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent sp_GetBndMstStockViewRowChanging(Me, New sp_GetBndMstStockViewRowChangeEvent(CType(e.Row,sp_GetBndMstStockViewRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs after the deletion, so the row passed on is in the Deleted state and its
            ''' current values are no longer readable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_GetBndMstStockViewRowDeleted(Me, New sp_GetBndMstStockViewRowChangeEvent(CType(e.Row,sp_GetBndMstStockViewRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the deletion takes effect, while the row's values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_GetBndMstStockViewRowDeleting(Me, New sp_GetBndMstStockViewRowChangeEvent(CType(e.Row,sp_GetBndMstStockViewRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that change at once, so the row leaves the
            ''' table entirely and is not kept as a pending deletion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetBndMstStockViewRow(ByVal row As sp_GetBndMstStockViewRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the schema type for this table: a sequence of any number of XML Schema
            ''' elements followed by one diffgram element, plus fixed attributes naming the data set
            ''' namespace and the table type. The data set schema itself is added to xs unless an
            ''' identical copy is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new data set instance supplies only the namespace and the schema. No data from
                ' any existing instance is involved.
                Dim ds As DsProBndBo = New DsProBndBo()
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes this element optional and
                ' unbounded. Lax processing validates the content only where a matching schema is
                ' known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element.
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
                attribute2.FixedValue = "sp_GetBndMstStockViewDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Serializes the data set schema to s1 once. It is then compared against each
                ' schema already registered under the same target namespace.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 so that each candidate schema is written from an empty
                            ' stream before it is compared.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose serialized lengths differ cannot be identical, so the
                            ' byte comparison runs only when the lengths are equal.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first differing byte
                                ' or at the end of s1. The loop body is empty because all the work
                                ' happens in the condition.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 reaches its end only if every byte matched. In that case the
                                ' schema is already present and the type is returned without
                                ' adding a second copy. The Finally block still closes both
                                ' streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no registered schema matched byte for
                ' byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_ECLUpdateMstSPPIDataTable
            Inherits TypedTableBase(Of sp_ECLUpdateMstSPPIRow)
            
            ''' <summary>
            ''' Sets the table name before InitClass runs. Column setup happens between BeginInit
            ''' and EndInit, so initialization-time processing is held until all columns exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_ECLUpdateMstSPPI"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from the source table, not its columns or rows. The
            ''' source table must belong to a DataSet, because its settings are compared against
            ''' that data set's settings.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its data set's value. When they are equal, this table keeps inheriting
                ' from whichever data set it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the table and its columns from serialized data.
            ''' InitVars then rebinds the column fields to those restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Counts every row in the Rows collection, including rows marked Deleted but not yet
            ''' accepted. Browsable(false) hides it in designers.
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
            ''' Casts the row at the index to the typed row class. An index outside the range of
            ''' Rows fails in Rows(index).
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_ECLUpdateMstSPPIRow
                Get
                    Return CType(Me.Rows(index),sp_ECLUpdateMstSPPIRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from the row-changing path before a change is committed, following the same
            ''' pattern as the bond view table's events.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ECLUpdateMstSPPIRowChanging As sp_ECLUpdateMstSPPIRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ECLUpdateMstSPPIRowChanged As sp_ECLUpdateMstSPPIRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ECLUpdateMstSPPIRowDeleting As sp_ECLUpdateMstSPPIRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ECLUpdateMstSPPIRowDeleted As sp_ECLUpdateMstSPPIRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be detached and created by this table, because Rows.Add rejects a row
            ''' that already belongs to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_ECLUpdateMstSPPIRow(ByVal row As sp_ECLUpdateMstSPPIRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a row and adds it immediately, with no values supplied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_ECLUpdateMstSPPIRow() As sp_ECLUpdateMstSPPIRow
                Dim rowsp_ECLUpdateMstSPPIRow As sp_ECLUpdateMstSPPIRow = CType(Me.NewRow,sp_ECLUpdateMstSPPIRow)
                ' A zero-length array sets no column, so every column keeps its default value.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowsp_ECLUpdateMstSPPIRow.ItemArray = columnValuesArray
                ' Attaching the row raises the typed changing and changed events. It succeeds only
                ' if each column accepts its default value.
                Me.Rows.Add(rowsp_ECLUpdateMstSPPIRow)
                Return rowsp_ECLUpdateMstSPPIRow
            End Function
            
        End Class
        
    End Class
    
End Namespace
