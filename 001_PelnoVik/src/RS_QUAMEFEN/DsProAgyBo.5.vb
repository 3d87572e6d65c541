' Defines two typed tables nested in the partial DsProAgyBo DataSet: a payment settlement table
' with twenty required columns, and an _AgentChargeCodeCalsavo table with charge-code, limit,
' tiered amount and rate columns. Rows are created through NewRow, which the base class routes to
' NewRowFromBuilder, so every row the table holds is of the typed row class. Each row change or
' delete first goes through the base DataTable handler and then raises the matching typed event if
' a handler is attached. GetTypedTableSchema adds the DataSet schema to a caller's XmlSchemaSet
' unless a matching copy is already there. Option Strict Off permits implicit narrowing
' conversions and late binding throughout.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexPaymentSettlementTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexPaymentSettlementTrnRow)
            
            ''' <summary>
            ''' Builds the payment settlement table's columns and rules; Columns.Add order fixes
            ''' each column's ordinal, and every column uses MappingType.Element, so in XML each
            ''' value is written as a child element of the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is created with no expression, so every value is stored rather than
                ' computed.
                Me.columnqPaymentID = New Global.System.Data.DataColumn("qPaymentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPaymentID)
                Me.columnqBatchID = New Global.System.Data.DataColumn("qBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBatchID)
                Me.columnqTranID = New Global.System.Data.DataColumn("qTranID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranID)
                Me.columnReferenceNo = New Global.System.Data.DataColumn("ReferenceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReferenceNo)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnBeneficiaryID = New Global.System.Data.DataColumn("BeneficiaryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBeneficiaryID)
                Me.columnBeneficiaryName = New Global.System.Data.DataColumn("BeneficiaryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBeneficiaryName)
                Me.columnBeneficiaryBankAcc = New Global.System.Data.DataColumn("BeneficiaryBankAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBeneficiaryBankAcc)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnBICCode = New Global.System.Data.DataColumn("BICCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBICCode)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                ' Amount is the only Decimal column; the remaining non-date columns hold strings.
                Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmount)
                Me.columnPaymentType = New Global.System.Data.DataColumn("PaymentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentType)
                Me.columnPaymentNo = New Global.System.Data.DataColumn("PaymentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentNo)
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                ' UploadDate, PaymentDate and KeyInDate are the table's three Date columns.
                Me.columnUploadDate = New Global.System.Data.DataColumn("UploadDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadDate)
                Me.columnPaymentDate = New Global.System.Data.DataColumn("PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnDebittingBankAcc = New Global.System.Data.DataColumn("DebittingBankAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDebittingBankAcc)
                ' The final True argument makes this constraint the primary key, so qPaymentID
                ' becomes the key used by Rows.Find and by merges.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqPaymentID}, true))
                ' AllowDBNull is False for every column in this table, so adding a row that leaves
                ' any column null raises NoNullAllowedException.
                Me.columnqPaymentID.AllowDBNull = false
                ' With the unique constraint above, adding a second row whose qPaymentID equals an
                ' existing one raises ConstraintException.
                Me.columnqPaymentID.Unique = true
                ' MaxLength is checked on assignment: a 19-character qPaymentID is accepted, while
                ' a 20-character one throws ArgumentException.
                Me.columnqPaymentID.MaxLength = 19
                Me.columnqBatchID.AllowDBNull = false
                Me.columnqBatchID.MaxLength = 19
                Me.columnqTranID.AllowDBNull = false
                Me.columnqTranID.MaxLength = 19
                Me.columnReferenceNo.AllowDBNull = false
                Me.columnReferenceNo.MaxLength = 20
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnBeneficiaryID.AllowDBNull = false
                Me.columnBeneficiaryID.MaxLength = 50
                Me.columnBeneficiaryName.AllowDBNull = false
                Me.columnBeneficiaryName.MaxLength = 300
                Me.columnBeneficiaryBankAcc.AllowDBNull = false
                Me.columnBeneficiaryBankAcc.MaxLength = 20
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnBICCode.AllowDBNull = false
                Me.columnBICCode.MaxLength = 30
                Me.columnqCurrencyCode.AllowDBNull = false
                ' The shortest limit in the table: a four-character qCurrencyCode is refused on
                ' assignment.
                Me.columnqCurrencyCode.MaxLength = 3
                ' Amount gets no MaxLength because length limits apply only to string columns.
                Me.columnAmount.AllowDBNull = false
                Me.columnPaymentType.AllowDBNull = false
                Me.columnPaymentType.MaxLength = 50
                Me.columnPaymentNo.AllowDBNull = false
                Me.columnPaymentNo.MaxLength = 200
                Me.columnStatus.AllowDBNull = false
                ' Status takes at most two characters, so any longer status text is refused on
                ' assignment.
                Me.columnStatus.MaxLength = 2
                Me.columnUploadDate.AllowDBNull = false
                Me.columnPaymentDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnDebittingBankAcc.AllowDBNull = false
                Me.columnDebittingBankAcc.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexPaymentSettlementTrnRow() As LorvoVexPaymentSettlementTrnRow
                ' The cast succeeds because NewRow obtains its row from NewRowFromBuilder below,
                ' which always builds the typed row class.
                Return CType(Me.NewRow,LorvoVexPaymentSettlementTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Called by the base table whenever it needs a new row, including NewRow and
                ' loading data.
                Return New LorvoVexPaymentSettlementTrnRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class it holds, so arrays and other
                ' type-dependent operations use the typed row.
                Return GetType(LorvoVexPaymentSettlementTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so the untyped RowChanged event is raised before
                ' the typed one.
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when a handler is attached, avoiding an unneeded
                ' event-args allocation.
                If (Not (Me.LorvoVexPaymentSettlementTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPaymentSettlementTrnRowChanged(Me, New LorvoVexPaymentSettlementTrnRowChangeEvent(CType(e.Row,LorvoVexPaymentSettlementTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' This runs before the change is applied, so a handler that throws here keeps the
                ' change from taking effect.
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexPaymentSettlementTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPaymentSettlementTrnRowChanging(Me, New LorvoVexPaymentSettlementTrnRowChangeEvent(CType(e.Row,LorvoVexPaymentSettlementTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after a row has been marked deleted; the row can still be cast because it
                ' remains in the collection until changes are accepted.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexPaymentSettlementTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPaymentSettlementTrnRowDeleted(Me, New LorvoVexPaymentSettlementTrnRowChangeEvent(CType(e.Row,LorvoVexPaymentSettlementTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before deletion, letting a handler inspect the row's current values while
                ' they can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexPaymentSettlementTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexPaymentSettlementTrnRowDeleting(Me, New LorvoVexPaymentSettlementTrnRowChangeEvent(CType(e.Row,LorvoVexPaymentSettlementTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexPaymentSettlementTrnRow(ByVal row As LorvoVexPaymentSettlementTrnRow)
                ' Rows.Remove both deletes the row and accepts that change, so the row leaves the
                ' table at once and no pending delete is left for a later database update.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProAgyBo is built only to read its namespace and full schema; no rows
                ' are involved.
                Dim ds As DsProAgyBo = New DsProAgyBo()
                ' Allows zero or more lax-validated elements from the XML Schema namespace, which
                ' is where an inline schema appears.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The diffgram element must occur at least once; MaxOccurs keeps its default of
                ' one.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attribute values let a reader match the XML to this DataSet's namespace
                ' and to this table type name.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexPaymentSettlementTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable returns the DataSet's full schema, whose target namespace
                ' is used to look up existing entries in xs.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs holds no schema for this namespace, the compare step is skipped and the
                ' schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1 and then compared against
                        ' each existing schema with the same target namespace.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate, so it is truncated first to keep
                            ' bytes of the previous candidate from mixing in.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared before any bytes: a 500-byte s1 against a
                            ' 480-byte candidate moves straight to the next candidate without
                            ' reading.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together, one byte per step, and the walk
                                ' stops at the end of s1 or when the two bytes read differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned and xs is left unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit path,
                        ' including the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs lacks this namespace or when no candidate matched, so the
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
        Partial Public Class _AgentChargeCodeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AgentChargeCodeCalsavoRow)
            
            ''' <summary>
            ''' Each private column field backs the read-only property of the same name below; code
            ''' outside this table reaches the columns through those properties.
            ''' </summary>
            Private columnqChargeCode As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Maximum and Minimum are held in separate columns from the numbered amount and rate
            ''' columns that follow.
            ''' </summary>
            Private columnMaximum As Global.System.Data.DataColumn
            
            Private columnMinimum As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' FixAmt, ThresholdAmt and ChargeRate repeat as four numbered sets, from 1 to 4, each
            ''' column with its own field and property.
            ''' </summary>
            Private columnFixAmt1 As Global.System.Data.DataColumn
            
            Private columnThresholdAmt1 As Global.System.Data.DataColumn
            
            Private columnChargeRate1 As Global.System.Data.DataColumn
            
            Private columnFixAmt2 As Global.System.Data.DataColumn
            
            Private columnThresholdAmt2 As Global.System.Data.DataColumn
            
            Private columnChargeRate2 As Global.System.Data.DataColumn
            
            Private columnFixAmt3 As Global.System.Data.DataColumn
            
            Private columnThresholdAmt3 As Global.System.Data.DataColumn
            
            Private columnChargeRate3 As Global.System.Data.DataColumn
            
            Private columnFixAmt4 As Global.System.Data.DataColumn
            
            Private columnThresholdAmt4 As Global.System.Data.DataColumn
            
            Private columnChargeRate4 As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' KeyInBy and KeyInDate appear in both tables shown here.
            ''' </summary>
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets the table name before the columns are built, so the schema and XML use
            ''' _AgentChargeCodeCalsavo from the start.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_AgentChargeCodeCalsavo"
                ' BeginInit and EndInit bracket InitClass so the table defers its initialization
                ' work until all columns and rules are in place.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but adds no columns; table must
            ''' belong to a DataSet, because its DataSet settings are read for comparison.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet's, so a table that matches its DataSet keeps inheriting those
                ' settings.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two CultureInfo objects for the
                ' same culture count as equal.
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
            ''' Used when the table is deserialized; the base constructor restores the table from
            ''' info before any member here runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' InitVars is called after the base has restored the table, so it sees the
                ' deserialized columns.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Exposes the column object itself, for use in expressions, lookups or bindings,
            ''' rather than any row's value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qChargeCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqChargeCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaximumColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaximum
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MinimumColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMinimum
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FixAmt1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFixAmt1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ThresholdAmt1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnThresholdAmt1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ChargeRate1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnChargeRate1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FixAmt2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFixAmt2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ThresholdAmt2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnThresholdAmt2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ChargeRate2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnChargeRate2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FixAmt3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFixAmt3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ThresholdAmt3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnThresholdAmt3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ChargeRate3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnChargeRate3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FixAmt4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFixAmt4
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ThresholdAmt4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnThresholdAmt4
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ChargeRate4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnChargeRate4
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
            ''' Returns the same value as Rows.Count; Browsable(False) keeps it out of designer
            ''' property grids.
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
            ''' Casts the row at index to the typed row class; an index outside 0 to Count minus 1
            ''' fails in the Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentChargeCodeCalsavoRow
                Get
                    Return CType(Me.Rows(index),_AgentChargeCodeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The typed row events use a handler that receives the typed row along with its
            ''' DataRowAction, instead of a plain DataRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentChargeCodeCalsavoRowChanging As _AgentChargeCodeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentChargeCodeCalsavoRowChanged As _AgentChargeCodeCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentChargeCodeCalsavoRowDeleting As _AgentChargeCodeCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
