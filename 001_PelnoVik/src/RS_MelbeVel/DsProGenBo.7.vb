' Defines two typed DataTable classes nested in the DsProGenBo DataSet: a six-column table of
' decimal proceeds, currency codes and double-valued rate figures, and the
' pGetTrnTotFVCostByFundByDate table, whose constructors appear here. The six-column table builds
' its columns once in InitClass and keeps them in private fields. After Clone or deserialization,
' InitVars re-finds those columns by name, and the column properties return the fields. Rows are
' created through NewRowFromBuilder, so every row is the typed row class, and the indexer and row
' events can cast without a type check. GetTypedTableSchema supplies the table's XML schema type
' and adds the dataset schema to the caller's schema set only when no byte-identical copy of it is
' already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed table for one position's net proceeds in stock currency, stock and fund currencies,
    ''' exchange rate, mark-to-market and transaction proceeds. Rows are exposed as
    ''' pLorvoVexPositionTrnSelectNetProceedSCMtmRow.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
        
        ''' <summary>
        ''' Cached column references. InitClass sets them on a new table and InitVars sets them
        ''' after Clone or deserialization. Until one of those runs they stay Nothing, and so do the
        ''' column properties that return them.
        ''' </summary>
        Private columnSCNetProceed As Global.System.Data.DataColumn
        
        Private columnStockCurrency As Global.System.Data.DataColumn
        
        Private columnFundCurrency As Global.System.Data.DataColumn
        
        Private columnExchgRate As Global.System.Data.DataColumn
        
        Private columnMtm As Global.System.Data.DataColumn
        
        Private columnTranProceed As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets TableName before building the columns, so the table already has its final name
        ''' while InitClass adds its columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pLorvoVexPositionTrnSelectNetProceedSCMtm"
            ' BeginInit and EndInit wrap the column setup, so the table is marked initialized only
            ' after all six columns and their constraints are in place.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table differs
            ' from its DataSet. Otherwise this table keeps inheriting them from whichever DataSet
            ' it is later added to.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names rather than by reference, so two equal
            ' CultureInfo instances count as the same.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column. It is Nothing when InitVars found no column of this name, for
        ''' example after a load whose schema lacks it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCNetProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCNetProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExchgRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MtmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranProceed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted but not yet accepted. Browsable(false)
                ' hides this property from designer property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionTrnSelectNetProceedSCMtmRow
            Get
                ' The cast always succeeds, because NewRowFromBuilder creates every row as the
                ' typed class. An index outside 0 to Count-1 throws from Rows.
                Return CType(Me.Rows(index),pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the OnRow... overrides below, each after the base
        ''' DataTable has handled the change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnSelectNetProceedSCMtmRowChanging As pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnSelectNetProceedSCMtmRowChanged As pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeleting As pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeleted As pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexPositionTrnSelectNetProceedSCMtmRow(ByVal row As pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexPositionTrnSelectNetProceedSCMtmRow(ByVal SCNetProceed As Decimal, ByVal StockCurrency As String, ByVal FundCurrency As String, ByVal ExchgRate As Double, ByVal Mtm As Double, ByVal TranProceed As Decimal) As pLorvoVexPositionTrnSelectNetProceedSCMtmRow
            Dim rowpLorvoVexPositionTrnSelectNetProceedSCMtmRow As pLorvoVexPositionTrnSelectNetProceedSCMtmRow = CType(Me.NewRow,pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
            Dim columnValuesArray() As Object = New Object() {SCNetProceed, StockCurrency, FundCurrency, ExchgRate, Mtm, TranProceed}
            ' Column rules apply at this point. A four-character StockCurrency exceeds MaxLength 3
            ' and throws, and the row is never added.
            rowpLorvoVexPositionTrnSelectNetProceedSCMtmRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpLorvoVexPositionTrnSelectNetProceedSCMtmRow)
            Return rowpLorvoVexPositionTrnSelectNetProceedSCMtmRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the copy through CreateInstance and gives it the schema, so
            ' InitVars must look the columns up by name. Without that, the clone's fields would
            ' not refer to the columns the clone actually holds.
            Dim cln As pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable = CType(MyBase.Clone,pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed class lets the base Clone and copy operations produce this type,
            ' which is what makes the CType in Clone valid.
            Return New pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnFundCurrency = MyBase.Columns("FundCurrency")
            Me.columnExchgRate = MyBase.Columns("ExchgRate")
            Me.columnMtm = MyBase.Columns("Mtm")
            Me.columnTranProceed = MyBase.Columns("TranProceed")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSCNetProceed = New Global.System.Data.DataColumn("SCNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCNetProceed)
            Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundCurrency)
            Me.columnExchgRate = New Global.System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRate)
            Me.columnMtm = New Global.System.Data.DataColumn("Mtm", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMtm)
            Me.columnTranProceed = New Global.System.Data.DataColumn("TranProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranProceed)
            ' SCNetProceed and TranProceed reject DBNull. A row taken from NewRow and added
            ' without setting both of them fails in Rows.Add with a null-value exception.
            Me.columnSCNetProceed.AllowDBNull = false
            ' The currency codes are limited to three characters. A longer string throws when it
            ' is assigned to the row.
            Me.columnStockCurrency.MaxLength = 3
            Me.columnFundCurrency.MaxLength = 3
            ' ExchgRate and Mtm can be written only before a row is attached. Once the row is in
            ' the table, assigning either column throws.
            Me.columnExchgRate.ReadOnly = true
            Me.columnMtm.ReadOnly = true
            Me.columnTranProceed.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexPositionTrnSelectNetProceedSCMtmRow() As pLorvoVexPositionTrnSelectNetProceedSCMtmRow
            ' Returns a detached row that has this table's schema. It is not part of Rows until
            ' one of the Add methods is called.
            Return CType(Me.NewRow,pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this, as do loads and merges, so every row in the table is
            ' created as the typed row class.
            Return New pLorvoVexPositionTrnSelectNetProceedSCMtmRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row type it holds. This must agree with
            ' NewRowFromBuilder.
            Return GetType(pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run first. The typed event is raised only when a handler is
            ' attached, which avoids building the typed event args when nobody listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnSelectNetProceedSCMtmRowChanged(Me, New pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectNetProceedSCMtmRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is committed. The row is cast to the typed class, and the
            ' action, such as Add or Change, is passed through unchanged.
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnSelectNetProceedSCMtmRowChanging(Me, New pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectNetProceedSCMtmRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By this point the row is in the Deleted state, so handlers must not read its current
            ' column values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeleted(Me, New pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectNetProceedSCMtmRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the delete, while the row's values are still readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionTrnSelectNetProceedSCMtmRowDeleting(Me, New pLorvoVexPositionTrnSelectNetProceedSCMtmRowChangeEvent(CType(e.Row,pLorvoVexPositionTrnSelectNetProceedSCMtmRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexPositionTrnSelectNetProceedSCMtmRow(ByVal row As pLorvoVexPositionTrnSelectNetProceedSCMtmRow)
            ' Rows.Remove takes the row out of the table completely instead of marking it Deleted.
            ' A later update therefore sees no delete for it.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance, used only to read its Namespace and serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum, so inline
            ' schema elements may repeat any number of times, including zero.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element must appear at least once. MaxOccurs keeps its default of one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pLorvoVexPositionTrnSelectNetProceedSCMtmDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas already registered under the same target namespace can be duplicates.
            ' When there are none, the loop is skipped and the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1 and then compared with each
                    ' registered schema serialized into s2.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncates s2 so that bytes from a longer earlier schema cannot remain
                        ' and distort the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first because it is cheap. Only schemas of equal
                        ' length are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' ReadByte advances both streams. If two 500-byte schemas differ at
                            ' index 10, the loop stops with s1.Position at 11, which is not 500,
                            ' so the next schema is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. The identical
                            ' schema is already present, so the type is returned without adding a
                            ' second copy.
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
            ' Reached when no byte-identical schema was found. A schema with the same namespace
            ' but different content stays in xs, and this one is added beside it.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pGetTrnTotFVCostByFundByDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of pGetTrnTotFVCostByFundByDateRow)
        
        ''' <summary>
        ''' Sets TableName before building the columns, so the table has its final name while
        ''' InitClass runs. BeginInit and EndInit mark the table initialized only after that setup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pGetTrnTotFVCostByFundByDate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
    End Class
    
End Class
End Namespace
