' Defines two nested typed tables inside the DsProGenBo DataSet: BoAAAPHMExcelColDataTable, which
' holds four required string columns keyed by qCPCode, and
' pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable, which caches fourteen column
' references and exposes them through read-only properties. In the first table, InitClass builds
' the columns and the key constraint, and InitVars re-reads the column fields by name after the
' table's structure is copied. Typed add, find, new and remove helpers sit on top of the base Rows
' collection, and the base row events are re-raised as typed events. A shared schema provider
' describes the table for XML serialization and registers the DataSet schema in the caller's
' schema set at most once for identical content.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class BoAAAPHMExcelColDataTable
        Inherits TypedTableBase(Of BoAAAPHMExcelColRow)
        
        ''' <summary>
        ''' These four events are raised only from the OnRow overrides further down, and only when
        ''' at least one handler is attached; each one passes the row cast to BoAAAPHMExcelColRow
        ''' together with the original DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMExcelColRowChanging As BoAAAPHMExcelColRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMExcelColRowChanged As BoAAAPHMExcelColRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMExcelColRowDeleting As BoAAAPHMExcelColRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAPHMExcelColRowDeleted As BoAAAPHMExcelColRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that the caller already filled, normally one obtained from
        ''' NewBoAAAPHMExcelColRow; the base collection rejects a row owned by another table, a null
        ''' qCPCode, or a qCPCode already present in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAAPHMExcelColRow(ByVal row As BoAAAPHMExcelColRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call and returns it, so the caller does not need
        ''' a separate NewRow and Add step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAAPHMExcelColRow(ByVal qCPCode As String, ByVal ExtFundCodeCol As String, ByVal ExtStockCodeCol As String, ByVal ExtUFVCol As String) As BoAAAPHMExcelColRow
            Dim rowBoAAAPHMExcelColRow As BoAAAPHMExcelColRow = CType(Me.NewRow,BoAAAPHMExcelColRow)
            ' The array order must match the column order created in InitClass (qCPCode,
            ' ExtFundCodeCol, ExtStockCodeCol, ExtUFVCol); swapping two arguments silently stores
            ' the values in the wrong columns, because every column is a String.
            Dim columnValuesArray() As Object = New Object() {qCPCode, ExtFundCodeCol, ExtStockCodeCol, ExtUFVCol}
            rowBoAAAPHMExcelColRow.ItemArray = columnValuesArray
            ' A second call with the same qCPCode, for example "A1" twice, fails here on the
            ' unique key, and the row built above stays detached and is not returned.
            Me.Rows.Add(rowBoAAAPHMExcelColRow)
            Return rowBoAAAPHMExcelColRow
        End Function
        
        ''' <summary>
        ''' Rows.Find relies on the primary key set in InitClass, so the single lookup value is
        ''' qCPCode; it returns Nothing when no row has that code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqCPCode(ByVal qCPCode As String) As BoAAAPHMExcelColRow
            Return CType(Me.Rows.Find(New Object() {qCPCode}),BoAAAPHMExcelColRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the table structure into an instance obtained from CreateInstance,
        ''' so the cast to the typed table succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As BoAAAPHMExcelColDataTable = CType(MyBase.Clone,BoAAAPHMExcelColDataTable)
            ' Re-reads the column fields on the copy so its typed accessors refer to the copy's
            ' own columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations that make a new table, such as Clone, produce this typed class
        ''' rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New BoAAAPHMExcelColDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by its exact name; the names must match those given in InitClass,
        ''' or the field is left as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnExtFundCodeCol = MyBase.Columns("ExtFundCodeCol")
            Me.columnExtStockCodeCol = MyBase.Columns("ExtStockCodeCol")
            Me.columnExtUFVCol = MyBase.Columns("ExtUFVCol")
        End Sub
        
        ''' <summary>
        ''' Creates the four columns in the order that ItemArray and the value-taking Add overload
        ''' depend on, then sets their constraints.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnExtFundCodeCol = New DataColumn("ExtFundCodeCol", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnExtFundCodeCol)
            Me.columnExtStockCodeCol = New DataColumn("ExtStockCodeCol", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnExtStockCodeCol)
            Me.columnExtUFVCol = New DataColumn("ExtUFVCol", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnExtUFVCol)
            ' The final True argument makes this unique constraint the table's primary key, which
            ' FindByqCPCode and Rows.Find need.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqCPCode}, true))
            ' None of the four columns accepts DBNull, so a row from NewBoAAAPHMExcelColRow must
            ' have every column set before it is added, or the add fails.
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.Unique = true
            ' A value longer than the limit is rejected when it is assigned: a 21-character
            ' qCPCode fails, and so does a 16-character value in any of the other three columns,
            ' whose limit is 15.
            Me.columnqCPCode.MaxLength = 20
            Me.columnExtFundCodeCol.AllowDBNull = false
            Me.columnExtFundCodeCol.MaxLength = 15
            Me.columnExtStockCodeCol.AllowDBNull = false
            Me.columnExtStockCodeCol.MaxLength = 15
            Me.columnExtUFVCol.AllowDBNull = false
            Me.columnExtUFVCol.MaxLength = 15
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema; it joins the table only when passed to
        ''' AddBoAAAPHMExcelColRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoAAAPHMExcelColRow() As BoAAAPHMExcelColRow
            Return CType(Me.NewRow,BoAAAPHMExcelColRow)
        End Function
        
        ''' <summary>
        ''' Hook through which NewRow creates rows, which is why the CType casts to
        ''' BoAAAPHMExcelColRow elsewhere in this class succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New BoAAAPHMExcelColRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table so row arrays it creates use that type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(BoAAAPHMExcelColRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so the plain RowChanged event fires before the typed one;
        ''' the same order holds in the other three overrides.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BoAAAPHMExcelColRowChangedEvent) Is Nothing) Then
                RaiseEvent BoAAAPHMExcelColRowChanged(Me, New BoAAAPHMExcelColRowChangeEvent(CType(e.Row,BoAAAPHMExcelColRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change is applied, so an exception thrown by a handler reaches the
        ''' code that made the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoAAAPHMExcelColRowChangingEvent) Is Nothing) Then
                RaiseEvent BoAAAPHMExcelColRowChanging(Me, New BoAAAPHMExcelColRowChangeEvent(CType(e.Row,BoAAAPHMExcelColRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the row is marked deleted, so handlers can no longer read the row's current
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoAAAPHMExcelColRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoAAAPHMExcelColRowDeleted(Me, New BoAAAPHMExcelColRowChangeEvent(CType(e.Row,BoAAAPHMExcelColRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row still holds its values, before it is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoAAAPHMExcelColRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoAAAPHMExcelColRowDeleting(Me, New BoAAAPHMExcelColRowChangeEvent(CType(e.Row,BoAAAPHMExcelColRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of leaving it in the deleted
        ''' state, so no deletion is recorded for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoAAAPHMExcelColRow(ByVal row As BoAAAPHMExcelColRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for XML serialization: returns a complex type that describes the table
        ''' as open content, and makes sure the whole DataSet schema is present in the set passed
        ''' in.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A fresh DataSet instance is created only to read its namespace and its serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard accepts any number of elements from the XML Schema namespace,
            ' including none, so the inline schema can appear.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is used as the unbounded upper limit.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' carries the row data.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two fixed attributes tie the type to the DataSet's namespace and to this table's
            ' type name.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoAAAPHMExcelColDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Only when schemas for the same target namespace already exist does the code check
            ' whether one of them is identical before adding another.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The DataSet schema is written once, and each candidate schema is written in
                    ' turn to s2 for a byte-by-byte comparison.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Clears s2 so that one candidate's bytes do not carry over into the next
                        ' comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas with different lengths cannot be identical, so the byte loop
                        ' runs only when both lengths match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' ReadByte moves both positions forward together; with two 1200-byte
                            ' streams that first differ at byte 500, the loop stops with
                            ' s1.Position at 501, and the candidate is skipped.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already in the set and is not added again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema for that namespace exists or none matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
        
        ''' <summary>
        ''' Each field holds a reference to one of the table's columns and is returned unchanged by
        ''' the matching property below; the fields stay Nothing until they are assigned.
        ''' </summary>
        Private columnqMasterFlag As DataColumn
        
        Private columnHistoryDate As DataColumn
        
        Private columnqMasterID As DataColumn
        
        Private columnqProductType As DataColumn
        
        Private columnPurchaseDate As DataColumn
        
        Private columnMarketValueDate As DataColumn
        
        Private columnMaturityDate As DataColumn
        
        Private columnqFundCode As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnParcelID As DataColumn
        
        Private columnUnitFaceValue As DataColumn
        
        Private columnCostSC As DataColumn
        
        Private columnCostFC As DataColumn
        
        Private columnDevCostFC As DataColumn
        
        ''' <summary>
        ''' The parameterless constructor fixes the table name and builds the columns through
        ''' InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pvLorvoVexPositionMstHstGetFWDHoldingForMaturity"
            ' BeginInit and EndInit bracket InitClass, so the column and constraint setup is
            ' applied as a single initialization.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table; no columns are created here, and the
        ''' source table must belong to a DataSet, because its DataSet's settings are read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set only when the source table overrides its
            ' DataSet's value; otherwise the new table keeps its own defaults.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the table from serialized data, then InitVars is called,
        ''' without the BeginInit and EndInit bracket used by the parameterless constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each of these properties returns its cached column as is, so it returns Nothing if that
        ''' column has not been assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterFlagColumn() As DataColumn
            Get
                Return Me.columnqMasterFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoryDateColumn() As DataColumn
            Get
                Return Me.columnHistoryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As DataColumn
            Get
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketValueDateColumn() As DataColumn
            Get
                Return Me.columnMarketValueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As DataColumn
            Get
                Return Me.columnParcelID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DevCostFCColumn() As DataColumn
            Get
                Return Me.columnDevCostFC
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
