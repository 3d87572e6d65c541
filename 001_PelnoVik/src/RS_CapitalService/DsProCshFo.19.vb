' Part of a typed DataSet that keeps two tables of rows behind strongly typed classes. For the
' cash-flow table, this part passes each row change or deletion on to a typed event, and supplies
' an XML schema for serialization that adds the DataSet's own schema to the caller's schema set
' only when no byte-identical copy is already there. For the withdrawal-process table, this part
' holds one private DataColumn field per column and exposes each through a read-only property,
' along with a row count, an index lookup and typed change events. It has three constructors: a
' new empty table, a copy of an existing table's settings, and deserialization. None of the
' members here assigns the column fields, so the ...Column properties return Nothing until those
' fields are set. Option Strict Off permits implicit narrowing and late binding anywhere in this
' file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization

Namespace RS_CapitalService
    
    Partial Public Class DsProCshFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_FENNODEXCashFlowRPFPCBCCDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_FENNODEXCashFlowRPFPCBCCRow)
            
            ''' <summary>
            ''' Passes the base RowChanged notification on to subscribers of the typed event. A cast
            ''' inside the call converts the row to this table's row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so handlers on the untyped RowChanged event run
                ' before handlers on the typed event; moving this call would reverse the order
                ' that subscribers observe.
                MyBase.OnRowChanged(e)
                ' The test against the hidden event field skips building the typed event args when
                ' nobody is subscribed. RaiseEvent would do nothing in that case anyway. The cast
                ' assumes every row in this table is a sp_FENNODEXCashFlowRPFPCBCCRow; any other
                ' row type throws InvalidCastException here.
                If (Not (Me.sp_FENNODEXCashFlowRPFPCBCCRowChangedEvent) Is Nothing) Then
                    ' e.Action is passed through unchanged, so subscribers use it to tell an added
                    ' row from an edited, committed or rolled-back one. The new event args object
                    ' is built fresh for each notification.
                    RaiseEvent sp_FENNODEXCashFlowRPFPCBCCRowChanged(Me, New sp_FENNODEXCashFlowRPFPCBCCRowChangeEvent(CType(e.Row,sp_FENNODEXCashFlowRPFPCBCCRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a proposed change is applied to the row. An exception thrown by any
            ''' RowChanging handler, untyped or typed, propagates out of this method and the
            ''' proposed change is not applied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' Skipping the typed event args when there is no subscriber avoids an allocation
                ' and a cast on every row edit. That matters for bulk loads, which raise this
                ' event once per row.
                If (Not (Me.sp_FENNODEXCashFlowRPFPCBCCRowChangingEvent) Is Nothing) Then
                    ' The same cast rule as in OnRowChanged applies here. A row of any other class
                    ' raises InvalidCastException before any typed handler runs.
                    RaiseEvent sp_FENNODEXCashFlowRPFPCBCCRowChanging(Me, New sp_FENNODEXCashFlowRPFPCBCCRowChangeEvent(CType(e.Row,sp_FENNODEXCashFlowRPFPCBCCRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is deleted, so the row is in the Deleted state by then. Handlers
            ''' that read its current values through typed properties get
            ''' DeletedRowInaccessibleException; they must read the Original version instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' Subscribers are checked at the moment of each deletion, so a handler attached
                ' partway through a batch of deletes only sees the rows deleted after it was
                ' added.
                If (Not (Me.sp_FENNODEXCashFlowRPFPCBCCRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_FENNODEXCashFlowRPFPCBCCRowDeleted(Me, New sp_FENNODEXCashFlowRPFPCBCCRowChangeEvent(CType(e.Row,sp_FENNODEXCashFlowRPFPCBCCRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the delete takes effect, while the row's current values can still be
            ''' read. That makes this the last point where a handler can inspect the data through
            ''' the typed row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_FENNODEXCashFlowRPFPCBCCRowDeletingEvent) Is Nothing) Then
                    ' e.Action is Delete here. The row passed on is the same instance that the
                    ' later RowDeleted event carries.
                    RaiseEvent sp_FENNODEXCashFlowRPFPCBCCRowDeleting(Me, New sp_FENNODEXCashFlowRPFPCBCCRowChangeEvent(CType(e.Row,sp_FENNODEXCashFlowRPFPCBCCRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the table outright, rather than only marking it as deleted.
            ''' Because of that, the removal is not kept as a pending deletion that a later update
            ''' could send to a data store; use the row's Delete method when the deletion must be
            ''' recorded.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_FENNODEXCashFlowRPFPCBCCRow(ByVal row As sp_FENNODEXCashFlowRPFPCBCCRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Tells XML serialization what this table looks like. It returns a complex type made
            ''' of two wildcard particles and two fixed attributes. It also makes sure xs holds the
            ''' DataSet schema: if a schema in the same target namespace matches it byte for byte,
            ''' nothing is added; otherwise the DataSet schema is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DsProCshFo is built only to read its Namespace and its serializable
                ' schema. Each call builds a new one, so this method costs a full DataSet
                ' construction per call.
                Dim ds As DsProCshFo = New DsProCshFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard admits elements from the XML Schema namespace. This lets an
                ' inline schema appear before the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes that inline schema optional
                ' and unbounded in count.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates wildcard content where a matching declaration is known
                ' and skips it otherwise, so unexpected schema elements do not fail validation.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard takes the diffgram content that carries the rows together
                ' with their change state.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one such element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The namespace attribute is fixed to the DataSet's namespace, so a reader can
                ' check that the payload belongs to this DataSet before loading it.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This literal must match the class name exactly. Renaming the table class without
                ' updating the string makes the schema advertise a type name that no longer
                ' exists.
                attribute2.FixedValue = "sp_FENNODEXCashFlowRPFPCBCCDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The test is by target namespace only. When no schema in that namespace is
                ' present, the byte comparison is skipped and the schema is added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 receives the DataSet schema once, while s2 is reused for each candidate
                    ' schema from the set. Comparing their written bytes treats two schemas as
                    ' equal only when they serialize identically.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 discards the previous candidate's bytes. Without this,
                            ' a longer earlier candidate would leave trailing bytes that change
                            ' the length test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first filters out most non-matches cheaply. Only
                            ' candidates of equal length go on to the byte-by-byte comparison.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because Write leaves each Position at
                                ' the end. Reading from the end would return -1 at once, so the
                                ' loop would report a false match.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop consumes one byte from each stream per pass and stops
                                ' at the end of s1 or at the first unequal pair. For example, with
                                ' 5-byte streams that differ at the third byte, the third read
                                ' consumes the mismatch, so Position stops at 3.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a run that reaches the end of s1 counts as a match. In the
                                ' example above, Position 3 is not equal to Length 5, so the loop
                                ' moves on to the next candidate.
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already in the set, so the type is
                                    ' returned without adding the DataSet schema again. The
                                    ' Finally block still closes both streams on this early exit.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on every way out of the Try, including the early
                        ' Return and any exception thrown by Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This line is reached when the namespace is absent, or when no candidate in it
                ' matched byte for byte. A schema in that namespace that differs by even one byte
                ' therefore leads to a second schema for the same namespace being added.
                xs.Add(dsSchema)
                ' Both exit paths return the same complex type; only whether xs was changed
                ' differs between them.
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class TmpCYDATRAWithdrawalProcessDataTable
            Inherits Global.System.Data.TypedTableBase(Of TmpCYDATRAWithdrawalProcessRow)
            
            ''' <summary>
            ''' One field per column of TmpCYDATRAWithdrawalProcess. The matching ...Column
            ''' properties return these fields unchanged, so renaming a column means renaming the
            ''' field, the property and its uses together.
            ''' </summary>
            Private columnqTempTrnID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' A DataColumn field holds a reference to the column object, not row values. Each
            ''' column's data lives in the table's own storage, and the fields let callers reach a
            ''' column without looking it up by name.
            ''' </summary>
            Private columnqBatchID As Global.System.Data.DataColumn
            
            Private columnNotificationDate As Global.System.Data.DataColumn
            
            Private columnProcessDate As Global.System.Data.DataColumn
            
            Private columnGenFeeDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnSettCurr As Global.System.Data.DataColumn
            
            Private columnGrossProceed As Global.System.Data.DataColumn
            
            Private columnNetProceed As Global.System.Data.DataColumn
            
            Private columnExpMngFee As Global.System.Data.DataColumn
            
            Private columnMngFeeTax As Global.System.Data.DataColumn
            
            Private columnExpCustFee As Global.System.Data.DataColumn
            
            Private columnCustFeeTax As Global.System.Data.DataColumn
            
            Private columnExpPerformanceFee As Global.System.Data.DataColumn
            
            Private columnPerfFeeTax As Global.System.Data.DataColumn
            
            Private columnExpBankCharges As Global.System.Data.DataColumn
            
            Private columnExpMaintenanceFee As Global.System.Data.DataColumn
            
            Private columnExpWrapFee As Global.System.Data.DataColumn
            
            Private columnWrapFeeTax As Global.System.Data.DataColumn
            
            Private columnType As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnPayCurr As Global.System.Data.DataColumn
            
            Private columnExchgRateToMYR As Global.System.Data.DataColumn
            
            Private columnMiddleExchangeRate As Global.System.Data.DataColumn
            
            Private columnGrossAmountMYR As Global.System.Data.DataColumn
            
            Private columnNetAmountMYR As Global.System.Data.DataColumn
            
            Private columnExpBankChargesMYR As Global.System.Data.DataColumn
            
            Private columnPaymentMode As Global.System.Data.DataColumn
            
            Private columnChequeNo As Global.System.Data.DataColumn
            
            Private columnChequeDate As Global.System.Data.DataColumn
            
            Private columnReportDateOne As Global.System.Data.DataColumn
            
            Private columnReportDateTwo As Global.System.Data.DataColumn
            
            Private columnRemarks As Global.System.Data.DataColumn
            
            Private columnInactive As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnProcessedDate As Global.System.Data.DataColumn
            
            Private columnProcessedBy As Global.System.Data.DataColumn
            
            Private columnApproveDate As Global.System.Data.DataColumn
            
            Private columnApprovedBy As Global.System.Data.DataColumn
            
            Private columnRequestApproveDate As Global.System.Data.DataColumn
            
            Private columnRequestApprovedBy As Global.System.Data.DataColumn
            
            Private columnHandlingChargesMYR As Global.System.Data.DataColumn
            
            Private columnSSTAmountMYR As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty table under its fixed name. InitClass runs between BeginInit and
            ''' EndInit, so whatever it configures is completed as a unit when EndInit runs, rather
            ''' than column by column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass runs. When the DataSet is serialized,
                ' this name becomes the element name for each row, so changing it breaks XML
                ' written with the old name.
                Me.TableName = "TmpCYDATRAWithdrawalProcess"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table: name, case sensitivity, locale,
            ''' namespace, prefix and minimum capacity. It does not copy columns, rows or
            ''' constraints, and it does not call InitClass, so the column fields stay Nothing after
            ''' this constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' A setting is copied only when the source table differs from its own DataSet, so
                ' a table that follows its DataSet keeps following it. table.DataSet is
                ' dereferenced without a check, so the source table must belong to a DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names as strings. For example, a table set
                ' to "ms-MY" inside a DataSet set to "en-US" gets its own Locale, while matching
                ' names leave Locale inherited.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without comparison, whether or not they
                ' match the DataSet's values.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. The base restores the table's columns and rows from
            ''' info first, so InitVars runs against a table whose columns already exist; reversing
            ''' the order would leave nothing for it to find.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column accessor returns the DataColumn object itself. Callers can pass it to a
            ''' row indexer, Select, Compute or a DataView, which avoids string names that fail only
            ''' at run time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTempTrnIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTempTrnID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBatchIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBatchID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NotificationDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNotificationDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProcessDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProcessDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GenFeeDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGenFeeDate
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
            Public ReadOnly Property SettCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettCurr
                End Get
            End Property
            
            ''' <summary>
            ''' Like every accessor here, this returns the field as stored; no lookup by column name
            ''' happens on each read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GrossProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGrossProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpMngFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpMngFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngFeeTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMngFeeTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpCustFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpCustFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustFeeTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustFeeTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpPerformanceFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpPerformanceFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeeTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPerfFeeTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpBankChargesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpBankCharges
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpMaintenanceFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpMaintenanceFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpWrapFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpWrapFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WrapFeeTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWrapFeeTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPayCurr
                End Get
            End Property
            
            ''' <summary>
            ''' As with every column of this table, this accessor applies no conversion or check of
            ''' its own; any type or constraint rule lives on the DataColumn it returns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateToMYRColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRateToMYR
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MiddleExchangeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMiddleExchangeRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GrossAmountMYRColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGrossAmountMYR
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetAmountMYRColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetAmountMYR
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpBankChargesMYRColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpBankChargesMYR
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentModeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaymentMode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ChequeNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnChequeNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ChequeDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnChequeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReportDateOneColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReportDateOne
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReportDateTwoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReportDateTwo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnInactive
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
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
            Public ReadOnly Property ProcessedDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProcessedDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProcessedByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProcessedBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ApproveDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnApproveDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ApprovedByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnApprovedBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RequestApproveDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRequestApproveDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RequestApprovedByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRequestApprovedBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HandlingChargesMYRColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHandlingChargesMYR
                End Get
            End Property
            
            ''' <summary>
            ''' This is the last column accessor; a new column needs a field, an accessor and a
            ''' matching entry wherever the fields are assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SSTAmountMYRColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSSTAmountMYR
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from designers and property grids. The value equals
            ''' Rows.Count, which includes rows in the Deleted state until AcceptChanges removes
            ''' them.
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
            ''' Valid indexes run from 0 to Count - 1; any other index throws
            ''' IndexOutOfRangeException. Rows that are marked Deleted are still returned, and
            ''' reading their current values through the typed row fails.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As TmpCYDATRAWithdrawalProcessRow
                Get
                    ' The cast assumes every row in the table is a TmpCYDATRAWithdrawalProcessRow.
                    Return CType(Me.Rows(index),TmpCYDATRAWithdrawalProcessRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging for this table. Its handlers are meant to see a row
            ''' change before it is applied, and they receive this table's row class rather than a
            ''' plain DataRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TmpCYDATRAWithdrawalProcessRowChanging As TmpCYDATRAWithdrawalProcessRowChangeEventHandler
            
            ''' <summary>
            ''' Raised for the same kinds of change as TmpCYDATRAWithdrawalProcessRowChanging, after
            ''' the change has been made.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TmpCYDATRAWithdrawalProcessRowChanged As TmpCYDATRAWithdrawalProcessRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
