' Two strongly typed ADO.NET tables nested in the DsProBndBo DataSet hold stored-procedure
' results: a twenty-column bond holdings view and a table with no typed add parameters. For the
' first, InitClass creates the columns and their constraints, while InitVars re-finds the same
' columns by name after Clone or deserialization; both fill the shared column fields. Rows are
' created through NewRow and NewRowFromBuilder, filled by position through ItemArray, and then
' added. Base row events are re-raised as typed events. GetTypedTableSchema describes the table
' for XML and adds the DataSet schema to a schema set once.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProBndBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GetBndMstStockViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetBndMstStockViewRow)
            
            ''' <summary>
            ''' Each column field is filled either by InitClass, which creates the column, or by
            ''' InitVars, which looks up an existing column by name; until one of them runs, the
            ''' field holds Nothing.
            ''' </summary>
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnMarketValueSC As Global.System.Data.DataColumn
            
            Private columnMarketValueFC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnAvgCost As Global.System.Data.DataColumn
            
            Private columnAvgCostSC As Global.System.Data.DataColumn
            
            Private columnPrice As Global.System.Data.DataColumn
            
            Private columnUnGnL As Global.System.Data.DataColumn
            
            Private columnTTrade As Global.System.Data.DataColumn
            
            Private columnPurchaseYTM As Global.System.Data.DataColumn
            
            Private columnValueYTM As Global.System.Data.DataColumn
            
            Private columnAccruedInterest As Global.System.Data.DataColumn
            
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnTenor As Global.System.Data.DataColumn
            
            Private columnPVBP As Global.System.Data.DataColumn
            
            Private columnFundCurrency As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base handling has finished, and only when at
            ''' least one handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_GetBndMstStockViewRowDeleted As sp_GetBndMstStockViewRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller already built, normally with Newsp_GetBndMstStockViewRow;
            ''' DataRowCollection.Add throws if the row already belongs to a table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub Addsp_GetBndMstStockViewRow(ByVal row As sp_GetBndMstStockViewRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call; parameter order must match the column order set
            ''' up in InitClass, because the values are assigned by position.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds here.
                Dim rowsp_GetBndMstStockViewRow As sp_GetBndMstStockViewRow = CType(Me.NewRow,sp_GetBndMstStockViewRow)
                ' Positions follow InitClass exactly: index 0 is MaturityDate, index 4 is
                ' MarketValueSC (Double), index 12 is TTrade (Integer) and index 19 is
                ' FundCurrency; reordering either list would put values into the wrong columns.
                Dim columnValuesArray() As Object = New Object() {MaturityDate, qFundCode, FundName, UnitFaceValue, MarketValueSC, MarketValueFC, CostFC, CostSC, AvgCost, AvgCostSC, Price, UnGnL, TTrade, PurchaseYTM, ValueYTM, AccruedInterest, PurchaseDate, Tenor, PVBP, FundCurrency}
                ' Assigning ItemArray applies the column types and constraints, so for example a
                ' qFundCode longer than 15 characters is rejected here before the row is added.
                rowsp_GetBndMstStockViewRow.ItemArray = columnValuesArray
                ' The row joins the table only here, and this is when AllowDBNull rules are
                ' checked and the row events fire.
                Me.Rows.Add(rowsp_GetBndMstStockViewRow)
                Return rowsp_GetBndMstStockViewRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema but not the column fields; it obtains the typed
                ' instance through CreateInstance.
                Dim cln As sp_GetBndMstStockViewDataTable = CType(MyBase.Clone,sp_GetBndMstStockViewDataTable)
                ' Rebinds the clone's column fields to its own columns; without this step the
                ' clone's fields would stay Nothing.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Called by the base Clone and Copy so that they produce this typed table rather
                ' than a plain DataTable.
                Return New sp_GetBndMstStockViewDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks up the columns by name, so it assumes they already exist; a name that is
                ' not found leaves its field as Nothing.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added sets their ordinal positions, which the
                ' ItemArray in the Add overload depends on.
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnMarketValueSC = New Global.System.Data.DataColumn("MarketValueSC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New Global.System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnAvgCost = New Global.System.Data.DataColumn("AvgCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAvgCost)
                Me.columnAvgCostSC = New Global.System.Data.DataColumn("AvgCostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAvgCostSC)
                Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                Me.columnUnGnL = New Global.System.Data.DataColumn("UnGnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnGnL)
                Me.columnTTrade = New Global.System.Data.DataColumn("TTrade", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTTrade)
                Me.columnPurchaseYTM = New Global.System.Data.DataColumn("PurchaseYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnValueYTM = New Global.System.Data.DataColumn("ValueYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueYTM)
                Me.columnAccruedInterest = New Global.System.Data.DataColumn("AccruedInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnTenor = New Global.System.Data.DataColumn("Tenor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTenor)
                Me.columnPVBP = New Global.System.Data.DataColumn("PVBP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPVBP)
                Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                ' Columns set to AllowDBNull false reject DBNull when a row is added or changed,
                ' so MaturityDate, qFundCode, UnitFaceValue, CostFC, CostSC, both YTM columns,
                ' AccruedInterest and PurchaseDate must always have values.
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' String columns with MaxLength reject longer values when they are set: a
                ' 16-character fund code fails here, while a 15-character one is accepted.
                Me.columnqFundCode.MaxLength = 15
                ' FundName may be DBNull, because AllowDBNull is not turned off for it, but it may
                ' not be longer than 350 characters.
                Me.columnFundName.MaxLength = 350
                Me.columnUnitFaceValue.AllowDBNull = false
                ' The ReadOnly columns, which include MarketValueSC, AvgCost, Price, UnGnL,
                ' TTrade, Tenor and PVBP, are meant to be filled from query results; changing
                ' their values on a row already in the table raises ReadOnlyException.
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
                ' FundCurrency accepts at most three characters, so a four-character code is
                ' rejected.
                Me.columnFundCurrency.MaxLength = 3
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Newsp_GetBndMstStockViewRow() As sp_GetBndMstStockViewRow
                ' Returns a detached typed row with the columns' default values; it becomes part
                ' of the table only after Addsp_GetBndMstStockViewRow or Rows.Add.
                Return CType(Me.NewRow,sp_GetBndMstStockViewRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this, which is why every row in this table is an
                ' sp_GetBndMstStockViewRow and why the casts in this class succeed.
                Return New sp_GetBndMstStockViewRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row type to use when it creates arrays of rows.
                Return GetType(sp_GetBndMstStockViewRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first; the typed event is raised only if the backing event
                ' field has subscribers, so no event argument is built when nobody is listening.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_GetBndMstStockViewRowChangedEvent) Is Nothing) Then
                    ' The typed event argument carries the row cast to sp_GetBndMstStockViewRow
                    ' together with the original DataRowAction.
                    RaiseEvent sp_GetBndMstStockViewRowChanged(Me, New sp_GetBndMstStockViewRowChangeEvent(CType(e.Row,sp_GetBndMstStockViewRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed, so a handler that throws here stops the
                ' change.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_GetBndMstStockViewRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_GetBndMstStockViewRowChanging(Me, New sp_GetBndMstStockViewRowChangeEvent(CType(e.Row,sp_GetBndMstStockViewRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row is already marked deleted at this point, so handlers should not read its
                ' current values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_GetBndMstStockViewRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_GetBndMstStockViewRowDeleted(Me, New sp_GetBndMstStockViewRowChangeEvent(CType(e.Row,sp_GetBndMstStockViewRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the deletion, while the row's values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_GetBndMstStockViewRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_GetBndMstStockViewRowDeleting(Me, New sp_GetBndMstStockViewRowChangeEvent(CType(e.Row,sp_GetBndMstStockViewRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Removesp_GetBndMstStockViewRow(ByVal row As sp_GetBndMstStockViewRow)
                ' Rows.Remove takes the row out of the table entirely instead of marking it
                ' Deleted, so no deletion is kept for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProBndBo is created only to read its Namespace and to obtain its
                ' serializable schema.
                Dim ds As DsProBndBo = New DsProBndBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs of 0 together with MaxOccurs of Decimal.MaxValue allows any number of
                ' XSD-namespace elements, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' Exactly one diffgram element must follow, which is the form a DataTable uses to
                ' serialize its rows.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attributes let the reader find the table's type by namespace and
                ' tableTypeName when it deserializes.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetBndMstStockViewDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The DataSet schema is added only when the set holds no byte-identical schema
                ' with the same target namespace; comparing serialized bytes avoids adding a
                ' duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 for each candidate keeps bytes from an earlier schema
                            ' from mixing into the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for schemas that cannot
                            ' be equal; for example, a 4000-byte candidate and a 3990-byte
                            ' candidate are never read byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop ends either at the end of s1 or just after the first
                                ' byte that differs, so reaching the end means every byte matched.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already registered, so the type is
                                    ' returned without adding anything; the Finally block still
                                    ' closes both streams.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit from the Try, including the early Return, so both
                        ' memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the target namespace is absent or no candidate matched byte for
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
            Inherits Global.System.Data.TypedTableBase(Of sp_ECLUpdateMstSPPIRow)
            
            ''' <summary>
            ''' Sets the table name first, then wraps column setup in BeginInit and EndInit so that
            ''' work during initialization is deferred until the schema is complete.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_ECLUpdateMstSPPI"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a typed shell from an existing table, copying only table-level settings and
            ''' neither its rows nor its columns; table.DataSet must not be Nothing, because its
            ''' properties are read here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet's values, so values the table inherits from the DataSet stay
                ' inherited.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names rather than as objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they differ.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base class restores the columns and rows from the serialized data, and
                ' InitVars then rebinds any typed column fields to those columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked Deleted that have not yet
                    ' been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_ECLUpdateMstSPPIRow
                Get
                    ' An index outside 0 to Count - 1 makes DataRowCollection throw; the cast
                    ' always succeeds because the rows are created through NewRowFromBuilder.
                    Return CType(Me.Rows(index),sp_ECLUpdateMstSPPIRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events, whose handlers receive
            ''' sp_ECLUpdateMstSPPIRow instead of DataRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_ECLUpdateMstSPPIRowChanging As sp_ECLUpdateMstSPPIRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_ECLUpdateMstSPPIRowChanged As sp_ECLUpdateMstSPPIRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_ECLUpdateMstSPPIRowDeleting As sp_ECLUpdateMstSPPIRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_ECLUpdateMstSPPIRowDeleted As sp_ECLUpdateMstSPPIRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub Addsp_ECLUpdateMstSPPIRow(ByVal row As sp_ECLUpdateMstSPPIRow)
                ' DataRowCollection.Add throws if the row already belongs to a table.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Takes no values, so the row is added with each column's default value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function Addsp_ECLUpdateMstSPPIRow() As sp_ECLUpdateMstSPPIRow
                Dim rowsp_ECLUpdateMstSPPIRow As sp_ECLUpdateMstSPPIRow = CType(Me.NewRow,sp_ECLUpdateMstSPPIRow)
                ' New Object(-1) {} is a zero-length array; assigning it to ItemArray changes no
                ' column, which leaves the defaults from NewRow in place.
                Dim columnValuesArray() As Object = New Object(-1) {}
                rowsp_ECLUpdateMstSPPIRow.ItemArray = columnValuesArray
                ' The row joins the table here and the row events fire.
                Me.Rows.Add(rowsp_ECLUpdateMstSPPIRow)
                Return rowsp_ECLUpdateMstSPPIRow
            End Function
            
        End Class
        
    End Class
    
End Namespace
