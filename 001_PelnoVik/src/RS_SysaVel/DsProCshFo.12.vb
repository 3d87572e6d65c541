' Holds two strongly typed tables nested inside the DsProCshFo DataSet: one with 24 read-only
' columns of cash-deal fields, and one with a single read-only string column. Each table builds
' its columns once in InitClass, called between BeginInit and EndInit by the public constructor.
' The serialization constructor and Clone skip InitClass and call InitVars, which re-binds the
' cached column fields by name to columns the base class has already rebuilt. Rows come from
' NewRowFromBuilder, so casting any row in these tables to its typed row class succeeds.
' GetTypedTableSchema supplies the XML schema for serialization and adds the DataSet schema to the
' shared set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace RS_SysaVel
    
    Partial Public Class DsProCshFo
        Inherits DataSet
        
        Partial Public Class sp_GetPlacementandProposeDealDataTable
            Inherits TypedTableBase(Of sp_GetPlacementandProposeDealRow)
            
            ''' <summary>
            ''' Adds the 24 columns in a fixed order, which sets their ordinal positions, and only
            ''' then marks them read-only and caps string lengths. MaxLength applies only to the
            ''' String columns; Double, Decimal, Date and Integer columns get no length limit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqCshTrnID = New DataColumn("qCshTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshTrnID)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' Rate and ExchgRateSF are Double, while the money amounts MaturityPrinciple,
                ' FaceValue and InterestRM are Decimal.
                Me.columnRate = New DataColumn("Rate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRate)
                Me.columnMaturityPrinciple = New DataColumn("MaturityPrinciple", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityPrinciple)
                Me.columnFaceValue = New DataColumn("FaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFaceValue)
                Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnPayDate = New DataColumn("PayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqCshType = New DataColumn("qCshType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshType)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnSourceBankAccNo = New DataColumn("SourceBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSourceBankAccNo)
                Me.columnExchgRateSF = New DataColumn("ExchgRateSF", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                Me.columnCustodianCode = New DataColumn("CustodianCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianCode)
                Me.columnUploaded = New DataColumn("Uploaded", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploaded)
                Me.columnRolloverFlag = New DataColumn("RolloverFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRolloverFlag)
                Me.columnTenor = New DataColumn("Tenor", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTenor)
                Me.columnFIDealer = New DataColumn("FIDealer", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFIDealer)
                Me.columnInterestRM = New DataColumn("InterestRM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInterestRM)
                Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnFoCshAccruedValuation = New DataColumn("FoCshAccruedValuation", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFoCshAccruedValuation)
                ' Every column is read-only: a value can be set while a row is still detached or
                ' while the table loads data, but writing to a row already in the table raises
                ' ReadOnlyException.
                Me.columnqCshTrnID.ReadOnly = true
                ' An assigned string longer than MaxLength is rejected by the column: a
                ' 20-character value here throws, while 19 characters are accepted.
                Me.columnqCshTrnID.MaxLength = 19
                Me.columnqStockCode.ReadOnly = true
                Me.columnqStockCode.MaxLength = 50
                Me.columnqTrnCode.ReadOnly = true
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqFundCode.ReadOnly = true
                Me.columnqFundCode.MaxLength = 15
                Me.columnRate.ReadOnly = true
                Me.columnMaturityPrinciple.ReadOnly = true
                Me.columnFaceValue.ReadOnly = true
                Me.columnSettCurrency.ReadOnly = true
                Me.columnSettCurrency.MaxLength = 3
                Me.columnTradeDate.ReadOnly = true
                Me.columnValueDate.ReadOnly = true
                Me.columnPayDate.ReadOnly = true
                Me.columnMaturityDate.ReadOnly = true
                Me.columnqCshType.ReadOnly = true
                Me.columnqCshType.MaxLength = 3
                Me.columnqCPCode.ReadOnly = true
                Me.columnqCPCode.MaxLength = 20
                Me.columnSourceBankAccNo.ReadOnly = true
                Me.columnSourceBankAccNo.MaxLength = 50
                Me.columnExchgRateSF.ReadOnly = true
                Me.columnCustodianCode.ReadOnly = true
                Me.columnCustodianCode.MaxLength = 20
                Me.columnUploaded.ReadOnly = true
                ' A MaxLength of 1 allows at most a single character in Uploaded.
                Me.columnUploaded.MaxLength = 1
                Me.columnRolloverFlag.ReadOnly = true
                Me.columnTenor.ReadOnly = true
                Me.columnFIDealer.ReadOnly = true
                Me.columnFIDealer.MaxLength = 50
                Me.columnInterestRM.ReadOnly = true
                Me.columnRemarks.ReadOnly = true
                ' 2147483647 is Integer.MaxValue, so Remarks has no practical length limit.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnFoCshAccruedValuation.ReadOnly = true
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetPlacementandProposeDealRow() As sp_GetPlacementandProposeDealRow
                ' NewRow goes through NewRowFromBuilder, so the cast cannot fail; the returned row
                ' is detached and takes part in the table only after it is added.
                Return CType(Me.NewRow,sp_GetPlacementandProposeDealRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base table calls this for every row it creates, including rows loaded by
                ' Fill or ReadXml, so each row has the typed class.
                Return New sp_GetPlacementandProposeDealRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class to use when it creates arrays of rows.
                Return GetType(sp_GetPlacementandProposeDealRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged subscribers are notified
                ' before the typed event fires with the cast row and the same action.
                MyBase.OnRowChanged(e)
                RaiseEvent sp_GetPlacementandProposeDealRowChanged(Me, New sp_GetPlacementandProposeDealRowChangeEvent(CType(e.Row,sp_GetPlacementandProposeDealRow), e.Action))
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' The typed changing event is raised after the base notification, with the same
                ' row and action.
                MyBase.OnRowChanging(e)
                RaiseEvent sp_GetPlacementandProposeDealRowChanging(Me, New sp_GetPlacementandProposeDealRowChangeEvent(CType(e.Row,sp_GetPlacementandProposeDealRow), e.Action))
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The base notification comes first, then the typed deleted event carries the row
                ' cast to its typed class.
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_GetPlacementandProposeDealRowDeleted(Me, New sp_GetPlacementandProposeDealRowChangeEvent(CType(e.Row,sp_GetPlacementandProposeDealRow), e.Action))
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' A handler that throws here stops the delete, because RowDeleting is raised
                ' before the row is marked Deleted.
                RaiseEvent sp_GetPlacementandProposeDealRowDeleting(Me, New sp_GetPlacementandProposeDealRowChangeEvent(CType(e.Row,sp_GetPlacementandProposeDealRow), e.Action))
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_GetPlacementandProposeDealRow(ByVal row As sp_GetPlacementandProposeDealRow)
                ' Rows.Remove takes the row out completely instead of marking it Deleted, so a
                ' later adapter update sends no delete for it.
                Me.Rows.Remove(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type named by the XmlSchemaProvider attribute for this table.
                ' Its content is an inline XSD schema followed by a diffgram, which is the layout
                ' a DataTable writes when serialized.
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence
                ' A fresh DsProCshFo is created only to read its Namespace and its serializable
                ' schema.
                Dim ds As DsProCshFo = New DsProCshFo
                ' The first wildcard allows zero or more elements from the XSD namespace, for the
                ' inline schema.
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace;
                ' with no MaxOccurs set, exactly one is allowed.
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace and tableTypeName attributes record which DataSet namespace
                ' and which typed table class this type maps to.
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "sp_GetPlacementandProposeDealDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Contains checks only the target namespace; the byte comparison below decides
                ' whether one of the schemas under it is actually the same.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the serialized DataSet schema once, and s2 is reused for each
                    ' candidate schema in the set.
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' Truncating s2 clears the previous candidate's bytes before the next
                            ' one is written.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different length cannot match, so the byte loop runs only
                            ' on equal lengths. Example: 812 bytes against 790 skips straight to
                            ' the next candidate.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound after writing so the comparison starts
                                ' at the first byte.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances while bytes agree; ReadByte still moves both positions
                                ' on a mismatch, so a difference at byte 40 of 812 leaves Position
                                ' at 41.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position reaching Length means every byte matched, so the schema
                                ' is already in the set and the type is returned without adding a
                                ' duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams whether the method returns
                        ' early on a match or falls through.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no schema under it matches byte for
                ' byte, so the DataSet schema is added once.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_FENNODEXCashFlowRPFPCBCCDataTable
            Inherits TypedTableBase(Of sp_FENNODEXCashFlowRPFPCBCCRow)
            
            ''' <summary>
            ''' Cached reference to the table's only column, set by InitClass or by InitVars.
            ''' </summary>
            Private columnColumn1 As DataColumn
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Table name is set before the columns are built, and BeginInit and EndInit wrap
                ' InitClass so the table treats column setup as one initialization.
                MyBase.New
                Me.TableName = "sp_FENNODEXCashFlowRPFPCBCC"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' A setting is copied only when it differs from the DataSet's, so matching
                ' settings keep following the DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, so a table in en-GB under a DataSet in
                ' en-US gets its own Locale.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without comparing to the DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, so InitClass
                ' is not run, because it would add Column1 a second time.
                MyBase.New(info, context)
                ' Binds the cached field to the restored column by name.
                Me.InitVars
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Column1Column() As DataColumn
                Get
                    Return Me.columnColumn1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_FENNODEXCashFlowRPFPCBCCRow
                Get
                    ' The index runs over Rows from zero; an index outside 0 to Count - 1 throws,
                    ' and the cast holds because every row is created as the typed class.
                    Return CType(Me.Rows(index),sp_FENNODEXCashFlowRPFPCBCCRow)
                End Get
            End Property
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_FENNODEXCashFlowRPFPCBCCRowChanging As sp_FENNODEXCashFlowRPFPCBCCRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_FENNODEXCashFlowRPFPCBCCRowChanged As sp_FENNODEXCashFlowRPFPCBCCRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_FENNODEXCashFlowRPFPCBCCRowDeleting As sp_FENNODEXCashFlowRPFPCBCCRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_FENNODEXCashFlowRPFPCBCCRowDeleted As sp_FENNODEXCashFlowRPFPCBCCRowChangeEventHandler
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_FENNODEXCashFlowRPFPCBCCRow(ByVal row As sp_FENNODEXCashFlowRPFPCBCCRow)
                Me.Rows.Add(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_FENNODEXCashFlowRPFPCBCCRow(ByVal Column1 As String) As sp_FENNODEXCashFlowRPFPCBCCRow
                ' NewRow gives a detached typed row filled with column defaults.
                Dim rowsp_FENNODEXCashFlowRPFPCBCCRow As sp_FENNODEXCashFlowRPFPCBCCRow = CType(Me.NewRow,sp_FENNODEXCashFlowRPFPCBCCRow)
                Dim columnValuesArray() As Object = New Object() {Column1}
                ' ItemArray fills columns by ordinal, so the array holds Column1's value at
                ' position 0. Setting it here succeeds despite ReadOnly because the row is still
                ' detached.
                rowsp_FENNODEXCashFlowRPFPCBCCRow.ItemArray = columnValuesArray
                ' Once added, the row is attached, and a later write to Column1 would raise
                ' ReadOnlyException.
                Me.Rows.Add(rowsp_FENNODEXCashFlowRPFPCBCCRow)
                Return rowsp_FENNODEXCashFlowRPFPCBCCRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a new instance from CreateInstance and
                ' replaces its columns, so the field must be re-bound to the clone's own Column1.
                Dim cln As sp_FENNODEXCashFlowRPFPCBCCDataTable = CType(MyBase.Clone,sp_FENNODEXCashFlowRPFPCBCCDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets the base copy and merge code create this typed class instead of a plain
                ' DataTable.
                Return New sp_FENNODEXCashFlowRPFPCBCCDataTable
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks up the column by name; when no column named Column1 exists, the field is
                ' left as Nothing.
                Me.columnColumn1 = MyBase.Columns("Column1")
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Column1 is a string of at most 4 characters and read-only, so it can only be set
                ' on detached rows or by loading data.
                Me.columnColumn1 = New DataColumn("Column1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnColumn1)
                Me.columnColumn1.ReadOnly = true
                Me.columnColumn1.MaxLength = 4
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_FENNODEXCashFlowRPFPCBCCRow() As sp_FENNODEXCashFlowRPFPCBCCRow
                ' The row is detached and must be passed to Addsp_FENNODEXCashFlowRPFPCBCCRow
                ' before it appears in Rows.
                Return CType(Me.NewRow,sp_FENNODEXCashFlowRPFPCBCCRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row this table creates, including loaded rows, is built as the typed row
                ' class.
                Return New sp_FENNODEXCashFlowRPFPCBCCRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row class to use when it creates arrays of rows.
                Return GetType(sp_FENNODEXCashFlowRPFPCBCCRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
