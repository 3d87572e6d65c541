' Defines, inside the DsProGenBo DataSet, a typed table of per-stock price-check results and a
' typed table exposing qCPCode and CPName columns. In the first table, every row comes from
' NewRow, which the base table routes through NewRowFromBuilder so that rows are the typed row
' class, and the Add overloads then append them to Rows. Column fields are set in two ways:
' InitClass creates and constrains the columns of a fresh table, and InitVars rebinds the fields
' by name to columns that already exist, as after Clone or deserialization, so both must use the
' same column names. Base row change and delete notifications are passed on as typed events.
' GetTypedTableSchema supplies the XML schema used for serialization and adds the dataset schema
' to the caller's set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_EodPriceCheckDLNDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_EodPriceCheckDLNRow)
            
            ''' <summary>
            ''' An index outside 0 to Count minus 1 makes the Rows lookup throw. The cast holds
            ''' because this table builds its rows through NewRowFromBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_EodPriceCheckDLNRow
                Get
                    Return CType(Me.Rows(index),sp_EodPriceCheckDLNRow)
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_EodPriceCheckDLNRow(ByVal row As sp_EodPriceCheckDLNRow)
                ' The row should come from Newsp_EodPriceCheckDLNRow or NewRow of this table. The
                ' Rows collection rejects a row that belongs to another table or is already
                ' present.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_EodPriceCheckDLNRow(ByVal qStockCode As String, ByVal BNDSource As Integer, ByVal PassFlag As Integer, ByVal Message As String) As sp_EodPriceCheckDLNRow
                ' Values are assigned by position through ItemArray, so the argument order must
                ' match the column order set in InitClass. For example, ("ABC", 2, 1, "ok") puts 2
                ' into BNDSource and 1 into PassFlag. A Nothing qStockCode, or one longer than 50
                ' characters, breaks that column's constraints.
                Dim rowsp_EodPriceCheckDLNRow As sp_EodPriceCheckDLNRow = CType(Me.NewRow,sp_EodPriceCheckDLNRow)
                Dim columnValuesArray() As Object = New Object() {qStockCode, BNDSource, PassFlag, Message}
                rowsp_EodPriceCheckDLNRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_EodPriceCheckDLNRow)
                Return rowsp_EodPriceCheckDLNRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema. InitVars then points the copy's column fields
                ' at the columns the copy actually holds, so typed column access on the copy uses
                ' its own columns.
                Dim cln As sp_EodPriceCheckDLNDataTable = CType(MyBase.Clone,sp_EodPriceCheckDLNDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base table calls this whenever it needs an empty table of the same kind,
                ' such as during Clone, so copies stay typed.
                Return New sp_EodPriceCheckDLNDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are found by name. A name that is not present yields Nothing, which
                ' leaves the field unset, so these names must match the ones InitClass creates.
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnBNDSource = MyBase.Columns("BNDSource")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnMessage = MyBase.Columns("Message")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes the positional order that the
                ' four-value Add overload depends on.
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnBNDSource = New Global.System.Data.DataColumn("BNDSource", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBNDSource)
                Me.columnPassFlag = New Global.System.Data.DataColumn("PassFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnMessage = New Global.System.Data.DataColumn("Message", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMessage)
                ' qStockCode is the only column that refuses nulls, and it is capped at 50
                ' characters.
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' BNDSource, PassFlag and Message are marked read-only, so once a row is in the
                ' table their values cannot be changed through that row.
                Me.columnBNDSource.ReadOnly = true
                Me.columnPassFlag.ReadOnly = true
                Me.columnMessage.ReadOnly = true
                Me.columnMessage.MaxLength = 130
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_EodPriceCheckDLNRow() As sp_EodPriceCheckDLNRow
                ' The returned row is detached. The caller fills it, including the required
                ' qStockCode, and passes it to Addsp_EodPriceCheckDLNRow to make it part of the
                ' table.
                Return CType(Me.NewRow,sp_EodPriceCheckDLNRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every NewRow call on this table ends here, which is why the casts to
                ' sp_EodPriceCheckDLNRow in Item and in the event overrides succeed.
                Return New sp_EodPriceCheckDLNRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class to use when it creates arrays of rows.
                Return GetType(sp_EodPriceCheckDLNRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base notification runs first, and the typed event follows. The null check on
                ' the backing delegate skips building the typed event arguments when no handler is
                ' attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_EodPriceCheckDLNRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckDLNRowChanged(Me, New sp_EodPriceCheckDLNRowChangeEvent(CType(e.Row,sp_EodPriceCheckDLNRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the change is committed. A handler that throws here stops the change
                ' from taking effect.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_EodPriceCheckDLNRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckDLNRowChanging(Me, New sp_EodPriceCheckDLNRowChangeEvent(CType(e.Row,sp_EodPriceCheckDLNRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By this point the row is deleted, so handlers that read its current values get
                ' an exception. Use the deleting notification to inspect values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_EodPriceCheckDLNRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckDLNRowDeleted(Me, New sp_EodPriceCheckDLNRowChangeEvent(CType(e.Row,sp_EodPriceCheckDLNRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before deletion while the row's values can still be read, which makes it
                ' the point to capture data from a row that is about to go.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_EodPriceCheckDLNRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_EodPriceCheckDLNRowDeleting(Me, New sp_EodPriceCheckDLNRowChangeEvent(CType(e.Row,sp_EodPriceCheckDLNRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_EodPriceCheckDLNRow(ByVal row As sp_EodPriceCheckDLNRow)
                ' Remove takes the row out of the collection and discards its change tracking,
                ' unlike marking it deleted. A later adapter update will therefore not issue a
                ' delete for it.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds a complex type whose sequence allows any number of XML Schema elements,
                ' followed by a required diffgram element. Two fixed attributes record the dataset
                ' namespace and this table's type name.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProGenBo instance supplies the namespace and the full dataset
                ' schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded maximum occurrence.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' A MinOccurs of 1 makes the diffgram element mandatory, while the schema element
                ' before it may be absent.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_EodPriceCheckDLNDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas already registered under the same target namespace are compared.
                ' Otherwise the dataset schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' The stream is cleared before each candidate, so bytes from a longer
                            ' earlier schema cannot remain and distort the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first. For example, a 1200-byte candidate
                            ' against an 1180-byte dataset schema is skipped without reading any
                            ' bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first unequal byte
                                ' or at the end of s1. Reaching the end means every byte matched.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already in the set, so the type is
                                    ' returned without adding a duplicate.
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
                ' Reached when no registered schema matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit wrap InitClass, so column creation is handled as one
                ' initialization step.
                MyBase.New
                Me.TableName = "LorvoVexPositionTrn_CPListByTradeDate_EQTSBL"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' Copies table-level settings but no columns or rows. The source table must belong
                ' to a DataSet, because its DataSet settings are read.
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source's DataSet. A table that inherited them from its DataSet therefore is not
                ' pinned to explicit values.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' then binds the column fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the field set by InitVars or by the table's column setup. It is
                    ' Nothing if neither has bound it.
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CPNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCPName
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designer property grids, and equal to Rows.Count.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
                Get
                    ' As with the first table, an out-of-range index throws from the Rows lookup.
                    Return CType(Me.Rows(index),LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChanging As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChanged As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
