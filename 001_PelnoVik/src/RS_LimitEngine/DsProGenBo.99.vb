' Defines two typed tables nested in a DataSet. The first holds one row per fund code with seven
' decimal figures, and the second exposes typed column accessors over a table of unsettled
' transaction positions. For each table, InitClass builds the DataColumn objects and InitVars
' rebinds the private column fields by name whenever the columns were created some other way, such
' as cloning or deserialization. Row changes pass through the base DataTable handlers first and
' are then re-raised as typed events carrying the typed row. GetTypedTableSchema supplies the XML
' schema type for the first table and registers the DataSet schema in a schema set, skipping the
' add when a byte-identical schema is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Serialization


Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class sp_BoHoldingCheckDataTable
            Inherits System.Data.TypedTableBase(Of sp_BoHoldingCheckRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base handling, with the changed row already cast
            ''' to the typed row class.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BoHoldingCheckRowChanged As sp_BoHoldingCheckRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the row is removed, so handlers still see the row's
            ''' current values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BoHoldingCheckRowDeleting As sp_BoHoldingCheckRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the deletion has been applied to the row.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_BoHoldingCheckRowDeleted As sp_BoHoldingCheckRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_BoHoldingCheckRow(ByVal row As sp_BoHoldingCheckRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_BoHoldingCheckRow(ByVal FundCode As String, ByVal BFUnitFaceValue As Decimal, ByVal CurUnitFaceValue As Decimal, ByVal TranUnitFaceValue As Decimal, ByVal BFCost As Decimal, ByVal CurCost As Decimal, ByVal TranCost As Decimal, ByVal Check As Decimal) As sp_BoHoldingCheckRow
                Dim rowsp_BoHoldingCheckRow As sp_BoHoldingCheckRow = CType(Me.NewRow,sp_BoHoldingCheckRow)
                ' ItemArray assigns by position, so this array order must match the column order
                ' built in InitClass: FundCode at index 0 through Check at index 7. For example,
                ' ("F01", 100, 120, 20, 50, 60, 10, 0) puts 100 into BFUnitFaceValue and 0 into
                ' Check. Reordering either list would silently put values in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {FundCode, BFUnitFaceValue, CurUnitFaceValue, TranUnitFaceValue, BFCost, CurCost, TranCost, Check}
                rowsp_BoHoldingCheckRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowsp_BoHoldingCheckRow)
                Return rowsp_BoHoldingCheckRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone builds the new instance through CreateInstance, so the cast to
                ' the typed class succeeds.
                Dim cln As sp_BoHoldingCheckDataTable = CType(MyBase.Clone,sp_BoHoldingCheckDataTable)
                ' The base clone copies the columns but not this class's private column fields.
                ' Without this call, every column field on the copy would stay Nothing.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New sp_BoHoldingCheckDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnFundCode = MyBase.Columns("FundCode")
                Me.columnBFUnitFaceValue = MyBase.Columns("BFUnitFaceValue")
                Me.columnCurUnitFaceValue = MyBase.Columns("CurUnitFaceValue")
                Me.columnTranUnitFaceValue = MyBase.Columns("TranUnitFaceValue")
                Me.columnBFCost = MyBase.Columns("BFCost")
                Me.columnCurCost = MyBase.Columns("CurCost")
                Me.columnTranCost = MyBase.Columns("TranCost")
                Me.columnCheck = MyBase.Columns("Check")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnFundCode = New System.Data.DataColumn("FundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCode)
                Me.columnBFUnitFaceValue = New System.Data.DataColumn("BFUnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFUnitFaceValue)
                Me.columnCurUnitFaceValue = New System.Data.DataColumn("CurUnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurUnitFaceValue)
                Me.columnTranUnitFaceValue = New System.Data.DataColumn("TranUnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranUnitFaceValue)
                Me.columnBFCost = New System.Data.DataColumn("BFCost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBFCost)
                Me.columnCurCost = New System.Data.DataColumn("CurCost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurCost)
                Me.columnTranCost = New System.Data.DataColumn("TranCost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranCost)
                Me.columnCheck = New System.Data.DataColumn("Check", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheck)
                ' With MaxLength set to 15, a FundCode value longer than 15 characters is rejected
                ' when it is stored. For example, a 16-character code raises an error, while a
                ' 15-character code is accepted.
                Me.columnFundCode.MaxLength = 15
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_BoHoldingCheckRow() As sp_BoHoldingCheckRow
                Return CType(Me.NewRow,sp_BoHoldingCheckRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New sp_BoHoldingCheckRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_BoHoldingCheckRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden backing field of the event is Nothing when no handler is attached. In
                ' that case the typed event-args object is never allocated.
                If (Not (Me.sp_BoHoldingCheckRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_BoHoldingCheckRowChanged(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_BoHoldingCheckRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_BoHoldingCheckRowChanging(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_BoHoldingCheckRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_BoHoldingCheckRowDeleted(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_BoHoldingCheckRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_BoHoldingCheckRowDeleting(Me, New sp_BoHoldingCheckRowChangeEvent(CType(e.Row,sp_BoHoldingCheckRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_BoHoldingCheckRow(ByVal row As sp_BoHoldingCheckRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet instance is created only to read its namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard allows any number of elements from the XML Schema namespace,
                ' from zero up to unbounded, so an inline schema may appear or be absent. Lax
                ' processing validates those elements only where a matching declaration is known.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which is where the table's row data travels.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Two fixed-value attributes record the DataSet namespace and the table type name,
                ' so a reader can identify which typed table the data belongs to.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_BoHoldingCheckDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' If xs already holds schemas for this target namespace, each is checked for a
                ' byte-for-byte match before deciding whether to add this one.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1. Each candidate from xs is
                        ' then serialized into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from an earlier, longer
                            ' candidate out of the next comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A length mismatch rules out a candidate without reading any bytes.
                            ' For example, 2048 bytes against 2050 bytes skips straight to the
                            ' next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads s1 and s2 in step and stops at the first differing byte
                                ' pair or at the end of s1. The empty body is intentional, because
                                ' both ReadByte calls in the condition advance the streams.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 was read to its end, the candidate counts as the same
                                ' schema. The type is returned without adding a duplicate to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both memory streams are closed on every path out of the Try, including
                        ' the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace, or when no candidate matched.
                ' The DataSet schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable
            Inherits System.Data.TypedTableBase(Of pv_LorvoVexPositionTrnSelectUnSettleTrnRow)
            
            ''' <summary>
            ''' Each private column field is assigned by InitClass or InitVars and read back through
            ''' the matching Column property. A field stays Nothing until one of those has run.
            ''' </summary>
            Private columnqEventTrxID As System.Data.DataColumn
            
            Private columnqTrnCode As System.Data.DataColumn
            
            Private columnqProductType As System.Data.DataColumn
            
            Private columnRemarks As System.Data.DataColumn
            
            Private columnSettleID As System.Data.DataColumn
            
            Private columnSettleGroup As System.Data.DataColumn
            
            Private columnMasterBuyID As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnqCDSAcc As System.Data.DataColumn
            
            Private columnTradeDate As System.Data.DataColumn
            
            Private columnValueDate As System.Data.DataColumn
            
            Private columnPayDate As System.Data.DataColumn
            
            Private columnMaturityDate As System.Data.DataColumn
            
            Private columnAccDate As System.Data.DataColumn
            
            Private columnRevDate As System.Data.DataColumn
            
            Private columnqAssetAccType As System.Data.DataColumn
            
            Private columnqCPCode As System.Data.DataColumn
            
            Private columnTranPrice As System.Data.DataColumn
            
            Private columnSettCurrency As System.Data.DataColumn
            
            Private columnqBankAccNo As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pv_LorvoVexPositionTrnSelectUnSettleTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are set only where the source table
                ' overrides its DataSet's value. A setting that matches the DataSet's value is
                ' left unset here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' The locales are compared through their string names rather than by object
                ' identity.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As System.Data.DataColumn
                Get
                    ' Like the other Column properties, this one returns whatever InitClass or
                    ' InitVars stored, so a table whose schema lacks Remarks yields Nothing.
                    Return Me.columnRemarks
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSettleID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleGroupColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSettleGroup
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MasterBuyIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMasterBuyID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCDSAccColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqCDSAcc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As System.Data.DataColumn
                Get
                    ' TradeDate, ValueDate, PayDate, MaturityDate, AccDate and RevDate each have
                    ' their own column accessor. Code that filters by a particular date should
                    ' pick the matching property.
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPayDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RevDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRevDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTranPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As System.Data.DataColumn
                Get
                    ' This is the last column accessor, returning the qBankAccNo column object
                    ' held in the private field.
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
        End Class
        
    End Class
End Namespace
