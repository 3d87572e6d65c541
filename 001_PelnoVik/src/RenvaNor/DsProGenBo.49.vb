' Defines part of a typed DataSet: the tail of the sp_UpdateStockCode table and the full
' LorvoVexCashFXAvgCostHst table. The second table holds value date, fund code, unit currency,
' units and an average cost, and is keyed on the first three. Both tables turn the base
' DataTable's row notifications into typed events and hand out typed rows, because
' NewRowFromBuilder creates the row subclass that every cast here relies on. Column fields are
' filled by InitClass when a table is built from scratch and re-bound by name through InitVars
' after deserialization or cloning, so the column names in both places must match.
' GetTypedTableSchema describes a table to XML serialization as open content that points back to
' the whole DataSet schema, and adds that schema to the caller's set unless a matching copy is
' found there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_UpdateStockCodeDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_UpdateStockCodeRow)
            
            ''' <summary>
            ''' Base handling runs first, so DataTable-level RowChanged subscribers see the change
            ''' before the typed event does. The cast of e.Row assumes every row in this table is an
            ''' sp_UpdateStockCodeRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden backing field of the event is Nothing until a handler is attached, so
                ' the typed argument object is built only when someone is listening.
                If (Not (Me.sp_UpdateStockCodeRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateStockCodeRowChanged(Me, New sp_UpdateStockCodeRowChangeEvent(CType(e.Row,sp_UpdateStockCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the change is committed, so an exception thrown by a typed handler
            ''' here propagates out of the edit before it completes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_UpdateStockCodeRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateStockCodeRowChanging(Me, New sp_UpdateStockCodeRowChangeEvent(CType(e.Row,sp_UpdateStockCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' After deletion the row is in the Deleted state, so a handler that reads current
            ''' column values through the typed row will get an exception; only the original version
            ''' is still readable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_UpdateStockCodeRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateStockCodeRowDeleted(Me, New sp_UpdateStockCodeRowChangeEvent(CType(e.Row,sp_UpdateStockCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the row is marked deleted, so handlers can still read its current
            ''' values here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_UpdateStockCodeRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_UpdateStockCodeRowDeleting(Me, New sp_UpdateStockCodeRowChangeEvent(CType(e.Row,sp_UpdateStockCodeRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely, unlike marking it Deleted,
            ''' so a later adapter update has no row left from which to send a delete.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_UpdateStockCodeRow(ByVal row As sp_UpdateStockCodeRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the complex type that XML serialization uses for this table and makes sure
            ''' the DataSet's own schema is present in xs. The returned type is the same whether or
            ''' not the schema had to be added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' Allows zero or more elements from the XML Schema namespace with lax validation,
                ' so an inline schema may precede the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' A second wildcard for the diffgram namespace: MinOccurs is 1 and MaxOccurs keeps
                ' its default of 1, so exactly one diffgram element carrying the rows is expected.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace and tableTypeName attributes let a reader of the XML tell
                ' which typed table the content belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_UpdateStockCodeDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is only needed when xs already holds schemas for this target
                ' namespace; otherwise the DataSet schema is simply added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1. Each candidate is then
                        ' written into s2, which is emptied with SetLength(0) before every reuse.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap first filter. For example, a 2048-byte
                            ' candidate against a 2050-byte s1 is skipped without reading any
                            ' bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together one byte at a time while the bytes
                                ' agree. The loop stops either at the end of s1 or just after the
                                ' first differing byte.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned without adding dsSchema again. The Finally block still
                                ' runs on this early Return.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closing both streams in Finally covers every exit: a normal finish, the
                        ' early Return, or an exception thrown by a schema Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no candidate matched or the namespace was absent, so the DataSet
                ' schema becomes available to whoever resolves the type returned below.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexCashFXAvgCostHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexCashFXAvgCostHstRow)
            
            ''' <summary>
            ''' The column fields are assigned by InitClass for a new table and by InitVars after
            ''' deserialization or Clone. The Column properties simply return them, so they are
            ''' Nothing until one of those has run.
            ''' </summary>
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnUnitCurrency As Global.System.Data.DataColumn
            
            Private columnUnits As Global.System.Data.DataColumn
            
            Private columnAvgCostFC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' BeginInit and EndInit bracket InitClass, so the columns and the key constraint are
            ''' set up as a single initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexCashFXAvgCostHst"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only the settings that differ from the owning DataSet, leaving matching ones
            ''' inherited so that later DataSet changes still flow through. The source table must
            ''' belong to a DataSet, or reading table.DataSet properties throws. No columns are
            ''' created here. Locales are compared by name, so "en-US" on both leaves Locale unset.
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
            ''' The base constructor restores columns and rows from the serialized state. InitVars
            ''' then rebinds the typed fields to those restored columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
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
            Public ReadOnly Property UnitCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnits
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AvgCostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAvgCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from property browsers; counts every row in Rows, including rows marked
            ''' Deleted that have not yet been accepted.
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
            ''' An out-of-range index fails inside Rows. The cast succeeds because NewRowFromBuilder
            ''' makes every row of this table the typed subclass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexCashFXAvgCostHstRow
                Get
                    Return CType(Me.Rows(index),LorvoVexCashFXAvgCostHstRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four typed events mirror the base row events. They are raised by the OnRow
            ''' overrides below, each after the base notification and only when a handler is
            ''' attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexCashFXAvgCostHstRowChanging As LorvoVexCashFXAvgCostHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexCashFXAvgCostHstRowChanged As LorvoVexCashFXAvgCostHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexCashFXAvgCostHstRowDeleting As LorvoVexCashFXAvgCostHstRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexCashFXAvgCostHstRowDeleted As LorvoVexCashFXAvgCostHstRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be detached and created by this table, for example through
            ''' NewLorvoVexCashFXAvgCostHstRow. Rows.Add rejects a row that belongs to another table
            ''' and enforces the key, null and length rules set in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexCashFXAvgCostHstRow(ByVal row As LorvoVexCashFXAvgCostHstRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and appends a row in one call, returning the added row so that the
            ''' caller can keep editing it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexCashFXAvgCostHstRow(ByVal ValueDate As Date, ByVal qFundCode As String, ByVal UnitCurrency As String, ByVal Units As Decimal, ByVal AvgCostFC As Decimal) As LorvoVexCashFXAvgCostHstRow
                Dim rowLorvoVexCashFXAvgCostHstRow As LorvoVexCashFXAvgCostHstRow = CType(Me.NewRow,LorvoVexCashFXAvgCostHstRow)
                ' The array order must match the column order built in InitClass: ValueDate,
                ' qFundCode, UnitCurrency, Units, AvgCostFC.
                Dim columnValuesArray() As Object = New Object() {ValueDate, qFundCode, UnitCurrency, Units, AvgCostFC}
                rowLorvoVexCashFXAvgCostHstRow.ItemArray = columnValuesArray
                ' Adding a second row with the same date, "F1" and "USD" throws a constraint
                ' exception, and the duplicate is not added.
                Me.Rows.Add(rowLorvoVexCashFXAvgCostHstRow)
                Return rowLorvoVexCashFXAvgCostHstRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the primary key from InitClass, with the values in key order. It
            ''' returns Nothing when no row matches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByValueDateqFundCodeUnitCurrency(ByVal ValueDate As Date, ByVal qFundCode As String, ByVal UnitCurrency As String) As LorvoVexCashFXAvgCostHstRow
                Return CType(Me.Rows.Find(New Object() {ValueDate, qFundCode, UnitCurrency}),LorvoVexCashFXAvgCostHstRow)
            End Function
            
            ''' <summary>
            ''' The base Clone builds its copy through CreateInstance, so the cast holds. InitVars
            ''' is needed because the clone's columns are new objects, and without it the typed
            ''' fields would be left unset.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As LorvoVexCashFXAvgCostHstDataTable = CType(MyBase.Clone,LorvoVexCashFXAvgCostHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base operations such as Clone create this typed table instead of a plain
            ''' DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New LorvoVexCashFXAvgCostHstDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each field by column name. A column missing from the collection leaves its
            ''' field as Nothing rather than throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnUnitCurrency = MyBase.Columns("UnitCurrency")
                Me.columnUnits = MyBase.Columns("Units")
                Me.columnAvgCostFC = MyBase.Columns("AvgCostFC")
            End Sub
            
            ''' <summary>
            ''' Defines the schema in one place: five columns, the key constraint and per-column
            ''' limits. All five columns reject DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnUnitCurrency = New Global.System.Data.DataColumn("UnitCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitCurrency)
                Me.columnUnits = New Global.System.Data.DataColumn("Units", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnits)
                Me.columnAvgCostFC = New Global.System.Data.DataColumn("AvgCostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAvgCostFC)
                ' The final true makes this unique constraint the table's primary key over
                ' ValueDate, qFundCode and UnitCurrency, which is what Rows.Find searches.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnValueDate, Me.columnqFundCode, Me.columnUnitCurrency}, true))
                Me.columnValueDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' String lengths are checked when values are set: a fund code longer than 15
                ' characters or a currency longer than 3, such as "USDX", is rejected.
                Me.columnqFundCode.MaxLength = 15
                Me.columnUnitCurrency.AllowDBNull = false
                Me.columnUnitCurrency.MaxLength = 3
                Me.columnUnits.AllowDBNull = false
                Me.columnAvgCostFC.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that is not yet in the table. All five columns must be set
            ''' before it is added, because none of them allows DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexCashFXAvgCostHstRow() As LorvoVexCashFXAvgCostHstRow
                Return CType(Me.NewRow,LorvoVexCashFXAvgCostHstRow)
            End Function
            
            ''' <summary>
            ''' Makes NewRow and every internal row creation produce the typed row, which every
            ''' typed cast in the table depends on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New LorvoVexCashFXAvgCostHstRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, matching what NewRowFromBuilder
            ''' creates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LorvoVexCashFXAvgCostHstRow)
            End Function
            
            ''' <summary>
            ''' Base RowChanged handling runs first, and the typed event is then raised only when it
            ''' has at least one handler.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.LorvoVexCashFXAvgCostHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexCashFXAvgCostHstRowChanged(Me, New LorvoVexCashFXAvgCostHstRowChangeEvent(CType(e.Row,LorvoVexCashFXAvgCostHstRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexCashFXAvgCostHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexCashFXAvgCostHstRowChanging(Me, New LorvoVexCashFXAvgCostHstRowChangeEvent(CType(e.Row,LorvoVexCashFXAvgCostHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The row passed to handlers is already marked Deleted, so only its original values
            ''' remain readable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexCashFXAvgCostHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexCashFXAvgCostHstRowDeleted(Me, New LorvoVexCashFXAvgCostHstRowChangeEvent(CType(e.Row,LorvoVexCashFXAvgCostHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised while the row still has its current values, before it is marked Deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexCashFXAvgCostHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexCashFXAvgCostHstRowDeleting(Me, New LorvoVexCashFXAvgCostHstRowChangeEvent(CType(e.Row,LorvoVexCashFXAvgCostHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row at once instead of marking it Deleted, so the change is not kept as
            ''' a pending deletion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexCashFXAvgCostHstRow(ByVal row As LorvoVexCashFXAvgCostHstRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
