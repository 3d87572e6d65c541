' Extends the DsProUTFFo DataSet with serialization hooks, schema publishing and a typed table for
' switch-transaction rows keyed by qUTFTrnID and qUTFOrderID. Every ShouldSerialize function shown
' returns False. SchemaChanged re-runs InitVars when a collection removal is reported.
' GetTypedDataSetSchema adds the DataSet's XML schema to a caller's XmlSchemaSet unless a matching
' copy is already there. The nested pFoUTFSwitchTrnDataTable keeps one cached DataColumn field per
' column; the column properties read these fields, and InitVars fills them after the base class
' has built the columns, as the serialization constructor and Clone both require.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' Designer serialization finds ShouldSerialize&lt;PropertyName&gt; methods by reflection
        ''' and skips a property when the method returns False, so BoUTFDistTrn is not written out
        ''' as a separate property value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeBoUTFDistTrn() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Same rule as above for fn_UTFSetProcessAccDate: returning False keeps designer
        ''' serialization from persisting that property on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializefn_UTFSetProcessAccDate() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Returning False keeps tmpUTFDailyIncomeDistTrn out of property-level serialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializetmpUTFDailyIncomeDistTrn() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Returning False keeps spGenDailyIncomeDistTrn out of property-level serialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespGenDailyIncomeDistTrn() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Returning False keeps spUTFMatchingProcessRetail out of property-level serialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializespUTFMatchingProcessRetail() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Returning False keeps aaUTFSecurityPdf out of property-level serialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeaaUTFSecurityPdf() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Returning False keeps sp_GetCommisionChargesRate out of property-level serialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_GetCommisionChargesRate() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Returning False keeps tmpUTFDailyIncomeWithFundName out of property-level serialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializetmpUTFDailyIncomeWithFundName() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Returning False keeps sp_tmpUTFDailyIncomeDistTrnGetData out of property-level
        ''' serialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializesp_tmpUTFDailyIncomeDistTrnGetData() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Returning False keeps FoUTFLoaddataorder out of property-level serialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function ShouldSerializeFoUTFLoaddataorder() As Boolean
            Return false
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
            ' Only a Remove action re-runs InitVars, so cached state is re-read after something
            ' leaves the collection; Add and Refresh actions leave the cached state as it is.
            If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' A fresh, empty instance is used only to read the namespace and the schema, so no
            ' caller data is involved.
            Dim ds As DsProUTFFo = New DsProUTFFo()
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The wildcard is limited to the DataSet's namespace, so the content it allows is
            ' whatever that namespace's schema defines.
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            ' The schema produced here is both the one that may be added and the reference copy
            ' for the duplicate check.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only when the set already holds one or more schemas for the
            ' same target namespace; otherwise control goes straight to the Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written to s1 once; each candidate from the set is
                    ' then written to s2 so the two can be compared byte by byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 to zero also moves its position back to 0, so each
                        ' candidate is written from the start and no bytes from the previous,
                        ' longer candidate are left behind.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Length check as a cheap early reject: with s1 at 1200 bytes and a
                        ' candidate at 1180, the byte loop is skipped and the next candidate is
                        ' tried.
                        If (s1.Length = s2.Length) Then
                            ' Both streams were just written and sit at their ends, so they must
                            ' be rewound before reading.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream in lockstep and stops at the first
                            ' unequal pair or when s1 is used up; because the lengths are equal,
                            ' s2 cannot run out first.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the loop has consumed all of s1, the candidate is taken as the
                            ' same schema and the method returns before the Add, so the schema is
                            ' not added a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both buffers on every exit, including the early
                    ' Return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is new to the set or no candidate matched, so the DataSet
            ' schema is registered here.
            xs.Add(dsSchema)
            Return type
        End Function
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pFoUTFSwitchTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of pFoUTFSwitchTrnRow)
            
            ''' <summary>
            ''' One cached DataColumn field per table column, 23 in all. Each stays Nothing until
            ''' InitVars binds it by column name, and the matching ...Column property returns it as
            ''' it stands.
            ''' </summary>
            Private columnqUTFTrnID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Together with qUTFTrnID this forms the two-part key that FindByqUTFTrnIDqUTFOrderID
            ''' passes to Rows.Find, in that order.
            ''' </summary>
            Private columnqUTFOrderID As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnqAgentCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TradeDate, ValueDate and SettleDate take Date values in the Add overload, so a
            ''' Nothing argument arrives as Date's default value rather than DBNull.
            ''' </summary>
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnSettleDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TranUnit and the amount columns that follow take Decimal values in the Add overload,
            ''' while UpfrontRate, BaseCommRate and ExchgRateSF take Double.
            ''' </summary>
            Private columnTranUnit As Global.System.Data.DataColumn
            
            Private columnGrossProceed As Global.System.Data.DataColumn
            
            Private columnUpfrontCharge As Global.System.Data.DataColumn
            
            Private columnUpfrontRate As Global.System.Data.DataColumn
            
            Private columnNetProceed As Global.System.Data.DataColumn
            
            Private columnSwitchFee As Global.System.Data.DataColumn
            
            Private columnBaseCommAmt As Global.System.Data.DataColumn
            
            Private columnBaseCommRate As Global.System.Data.DataColumn
            
            Private columnExchgRateSF As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' FullRedemption takes a Boolean in the Add overload.
            ''' </summary>
            Private columnFullRedemption As Global.System.Data.DataColumn
            
            Private columnRemarks As Global.System.Data.DataColumn
            
            Private columnUploaded As Global.System.Data.DataColumn
            
            Private columnStatusDesc As Global.System.Data.DataColumn
            
            Private columnqUTFGroupID As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass runs, so anything set up during
                ' initialization already sees the final name.
                Me.TableName = "pFoUTFSwitchTrn"
                ' InitClass runs between BeginInit and EndInit, so the table's setup is handled as
                ' a single initialization.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet's values; otherwise they are left to follow the DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two cultures with the same name,
                ' such as en-US and en-US, count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, since no DataSet-level
                ' value is checked for them.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns and rows from the serialized data;
                ' InitVars must follow, or every cached column field would stay Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFTrnIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the cached field as it stands, so the result is Nothing until
                    ' InitVars has found a column of that name; the properties below follow the
                    ' same rule.
                    Return Me.columnqUTFTrnID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFOrderIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUTFOrderID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqTrnCode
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
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranUnitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranUnit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GrossProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGrossProceed
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontChargeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUpfrontCharge
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UpfrontRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUpfrontRate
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
            Public ReadOnly Property SwitchFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSwitchFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCommAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCommRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FullRedemptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFullRedemption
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
            Public ReadOnly Property UploadedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUploaded
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatusDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFGroupIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUTFGroupID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Equals Rows.Count. Browsable(False) hides it from property grids while code
                    ' can still use it.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pFoUTFSwitchTrnRow
                Get
                    ' The index is passed straight to the Rows indexer, so an index outside 0 to
                    ' Count minus 1 raises IndexOutOfRangeException there.
                    Return CType(Me.Rows(index),pFoUTFSwitchTrnRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pFoUTFSwitchTrnRowChanging As pFoUTFSwitchTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pFoUTFSwitchTrnRowChanged As pFoUTFSwitchTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pFoUTFSwitchTrnRowDeleting As pFoUTFSwitchTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pFoUTFSwitchTrnRowDeleted As pFoUTFSwitchTrnRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpFoUTFSwitchTrnRow(ByVal row As pFoUTFSwitchTrnRow)
                ' Attaches a row that was already built, for example from NewRow. The row must not
                ' belong to another table, and any key constraints on the table are enforced at
                ' this point.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpFoUTFSwitchTrnRow(ByVal qUTFTrnID As String, ByVal qUTFOrderID As String, ByVal qTrnCode As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal qAgentCode As String, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal SettleDate As Date, ByVal TranUnit As Decimal, ByVal GrossProceed As Decimal, ByVal UpfrontCharge As Decimal, ByVal UpfrontRate As Double, ByVal NetProceed As Decimal, ByVal SwitchFee As Decimal, ByVal BaseCommAmt As Decimal, ByVal BaseCommRate As Double, ByVal ExchgRateSF As Double, ByVal FullRedemption As Boolean, ByVal Remarks As String, ByVal Uploaded As String, ByVal StatusDesc As String, ByVal qUTFGroupID As String) As pFoUTFSwitchTrnRow
                ' NewRow gives a detached row with this table's schema; it joins the table only at
                ' the Rows.Add below.
                Dim rowpFoUTFSwitchTrnRow As pFoUTFSwitchTrnRow = CType(Me.NewRow,pFoUTFSwitchTrnRow)
                ' The values are matched to columns by position, so this array's order must match
                ' the column order: qUTFTrnID goes to the 1st column, TradeDate to the 7th and
                ' qUTFGroupID to the 23rd. Reordering either side would put values in the wrong
                ' columns or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {qUTFTrnID, qUTFOrderID, qTrnCode, qFundCode, qStockCode, qAgentCode, TradeDate, ValueDate, SettleDate, TranUnit, GrossProceed, UpfrontCharge, UpfrontRate, NetProceed, SwitchFee, BaseCommAmt, BaseCommRate, ExchgRateSF, FullRedemption, Remarks, Uploaded, StatusDesc, qUTFGroupID}
                ' ItemArray is set while the row is still detached, and Rows.Add then applies the
                ' table's constraints to the complete row.
                rowpFoUTFSwitchTrnRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowpFoUTFSwitchTrnRow)
                Return rowpFoUTFSwitchTrnRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqUTFTrnIDqUTFOrderID(ByVal qUTFTrnID As String, ByVal qUTFOrderID As String) As pFoUTFSwitchTrnRow
                ' Rows.Find needs a primary key whose columns are, in order, qUTFTrnID then
                ' qUTFOrderID, and otherwise throws MissingPrimaryKeyException. With no matching
                ' row it returns Nothing, which the cast passes through, so
                ' FindByqUTFTrnIDqUTFOrderID("T1", "O1") yields Nothing when no row has that pair.
                Return CType(Me.Rows.Find(New Object() {qUTFTrnID, qUTFOrderID}),pFoUTFSwitchTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies structure and constraints but no rows, and builds the copy
                ' through CreateInstance, which is why the cast to the typed table succeeds.
                Dim cln As pFoUTFSwitchTrnDataTable = CType(MyBase.Clone,pFoUTFSwitchTrnDataTable)
                ' Binds the clone's cached column fields to the columns in the clone's own
                ' collection.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' DataTable's base logic calls this to create copies; without the override it
                ' would make a plain DataTable and the cast in Clone would throw
                ' InvalidCastException.
                Return New pFoUTFSwitchTrnDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqUTFTrnID = MyBase.Columns("qUTFTrnID")
                Me.columnqUTFOrderID = MyBase.Columns("qUTFOrderID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnSettleDate = MyBase.Columns("SettleDate")
                Me.columnTranUnit = MyBase.Columns("TranUnit")
                Me.columnGrossProceed = MyBase.Columns("GrossProceed")
                Me.columnUpfrontCharge = MyBase.Columns("UpfrontCharge")
                Me.columnUpfrontRate = MyBase.Columns("UpfrontRate")
                Me.columnNetProceed = MyBase.Columns("NetProceed")
                Me.columnSwitchFee = MyBase.Columns("SwitchFee")
                Me.columnBaseCommAmt = MyBase.Columns("BaseCommAmt")
                Me.columnBaseCommRate = MyBase.Columns("BaseCommRate")
                Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
                Me.columnFullRedemption = MyBase.Columns("FullRedemption")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnUploaded = MyBase.Columns("Uploaded")
                Me.columnStatusDesc = MyBase.Columns("StatusDesc")
                Me.columnqUTFGroupID = MyBase.Columns("qUTFGroupID")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
