Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spGetAgentAssetClassByAgentRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Only the owning typed table creates these rows, through a DataRowBuilder, which is
            ''' why this constructor is Friend. Other code gets rows from the table rather than
            ''' calling New.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' MyBase.New has to be the first statement. It binds the row to its table, and the
                ' next line reads that table.
                MyBase.New(rb)
                ' The cast runs once per row. If the builder belonged to a table of another type,
                ' InvalidCastException is raised here rather than on first column access.
                Me.tablespGetAgentAssetClassByAgent = CType(Me.Table,spGetAgentAssetClassByAgentDataTable)
            End Sub
            
            ''' <summary>
            ''' This getter has no null guard, so the column is treated as always filled. A DBNull
            ''' here makes CType throw a plain InvalidCastException, not a StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCommAssetClass() As String
                Get
                    ' The column object comes from the table field set in the constructor. The
                    ' indexer reads the row's default version, which is the proposed value while
                    ' BeginEdit is open and the current value otherwise. Reading a deleted row
                    ' throws DeletedRowInaccessibleException before the cast runs.
                    Return CType(Me(Me.tablespGetAgentAssetClassByAgent.qCommAssetClassColumn),String)
                End Get
                Set
                    ' Writing through the indexer raises the table's ColumnChanging and
                    ' ColumnChanged events. A row that was Unchanged becomes Modified, so the new
                    ' code shows up in GetChanges.
                    Me(Me.tablespGetAgentAssetClassByAgent.qCommAssetClassColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text paired with qCommAssetClass in the same row. Its getter has no Try block, so a
            ''' DBNull arrives as InvalidCastException. Code that catches DataException to handle
            ''' missing values will not catch that failure.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CommAssetClassDesc() As String
                Get
                    ' CType from Object to String uses the Visual Basic runtime conversion. A
                    ' stored String comes back unchanged, and that includes an empty string, which
                    ' is a real value and not a missing one.
                    Return CType(Me(Me.tablespGetAgentAssetClassByAgent.CommAssetClassDescColumn),String)
                End Get
                Set
                    ' The new text stays in this in-memory row. If RowState was Unchanged, the old
                    ' text can still be read as the Original version until AcceptChanges or
                    ' RejectChanges runs.
                    Me(Me.tablespGetAgentAssetClassByAgent.CommAssetClassDescColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable column. Call IsVetoFlagNull before reading, because the getter has no
            ''' Integer value to return for a missing entry.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property VetoFlag() As Integer
                Get
                    ' The Try turns the InvalidCastException from casting DBNull into a
                    ' StrongTypingException that names the column and table. The original cast
                    ' error is kept as the inner exception.
                    Try 
                        ' A stored Integer is unboxed and returned. Only InvalidCastException is
                        ' caught, so other failures from the indexer, such as reading a deleted
                        ' row, pass through unchanged.
                        Return CType(Me(Me.tablespGetAgentAssetClassByAgent.VetoFlagColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        ' StrongTypingException derives from DataException, so callers can catch
                        ' the missing-value case as either type. The message names the column and
                        ' table, and e keeps the original conversion error.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'VetoFlag' in table 'spGetAgentAssetClassByAgent' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' The setter only accepts an Integer, so it can never store DBNull. Assigning
                    ' Nothing stores 0, which IsVetoFlagNull does not report as missing. Use
                    ' SetVetoFlagNull to clear the value.
                    Me(Me.tablespGetAgentAssetClassByAgent.VetoFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable like VetoFlag, so check IsEffectiveDateNull first. Assigning Nothing
            ''' through the setter stores the default Date value, not a missing date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EffectiveDate() As Date
                Get
                    ' As in VetoFlag, the Try covers only the read and cast, so the catch handles
                    ' the DBNull case and nothing else.
                    Try 
                        ' Date compares to the tick. A stored value with a time part is therefore
                        ' not equal to a date-only value for the same day, so compare the .Date
                        ' parts when only the day matters.
                        Return CType(Me(Me.tablespGetAgentAssetClassByAgent.EffectiveDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        ' Reaching this line means the caller did not check for an empty date
                        ' first. Calling IsEffectiveDateNull beforehand avoids building and
                        ' throwing this exception for each empty row.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'EffectiveDate' in table 'spGetAgentAssetClassByAgent' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' No range check happens in this row, so any Date, including Date.MinValue, is
                    ' stored as given. After that, IsEffectiveDateNull returns False.
                    Me(Me.tablespGetAgentAssetClassByAgent.EffectiveDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable, so check IsBaseRateNull first. As a Double, the rate is held in binary
            ''' floating point: 0.1 + 0.2 gives 0.30000000000000004, so an equality test against a
            ''' literal rate can fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseRate() As Double
                Get
                    ' A stored 0 or a negative rate reads back normally. Only DBNull takes the
                    ' catch path.
                    Try 
                        ' NaN and the infinities are valid Double values and pass this cast
                        ' without error, so a rate check that relies on this exception will not
                        ' catch them.
                        Return CType(Me(Me.tablespGetAgentAssetClassByAgent.BaseRateColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' The message is fixed English made from two joined literals. The inner
                        ' exception e still carries the original cast failure.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BaseRate' in table 'spGetAgentAssetClassByAgent' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' Assigning a value replaces any DBNull, so IsBaseRateNull then returns False
                    ' even when the assigned rate is 0. Compare two rates from this column with a
                    ' tolerance rather than =.
                    Me(Me.tablespGetAgentAssetClassByAgent.BaseRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns True only when the stored value is DBNull. This is how to know in advance
            ''' that the VetoFlag getter will not throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsVetoFlagNull() As Boolean
                ' IsNull reads the same default version as the getter, so during an open edit it
                ' reports on the proposed value. A True result matches exactly the case where the
                ' VetoFlag getter throws.
                Return Me.IsNull(Me.tablespGetAgentAssetClassByAgent.VetoFlagColumn)
            End Function
            
            ''' <summary>
            ''' Marks VetoFlag as missing. The write counts as a change like any setter call: it
            ''' raises the column-change events and moves an Unchanged row to Modified.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetVetoFlagNull()
                ' Convert.DBNull is the same object as DBNull.Value. Writing it through the
                ' indexer is the only way to clear this column, since the typed setter cannot
                ' express a missing Integer.
                Me(Me.tablespGetAgentAssetClassByAgent.VetoFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsEffectiveDateNull() As Boolean
                ' Check this before reading EffectiveDate; a True result means that getter throws
                ' StrongTypingException.
                Return Me.IsNull(Me.tablespGetAgentAssetClassByAgent.EffectiveDateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetEffectiveDateNull()
                ' After this call, IsEffectiveDateNull returns True until a Date is assigned
                ' again.
                Me(Me.tablespGetAgentAssetClassByAgent.EffectiveDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBaseRateNull() As Boolean
                ' Check this before reading BaseRate. A stored 0 counts as present, so only DBNull
                ' returns True.
                Return Me.IsNull(Me.tablespGetAgentAssetClassByAgent.BaseRateColumn)
            End Function
            
            ''' <summary>
            ''' A deleted row cannot be written, so calling this after Delete throws
            ''' DeletedRowInaccessibleException, as the setters do.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBaseRateNull()
                ' Clears the rate. This is different from assigning 0, which leaves a real value
                ' in the column.
                Me(Me.tablespGetAgentAssetClassByAgent.BaseRateColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class _AgentBaseRateChartCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Row type for the _AgentBaseRateChartCalsavo table. None of its columns has a null guard
            ''' or an Is...Null method, so every column is expected to be filled. Reading a DBNull
            ''' from any of them throws InvalidCastException.
            ''' </summary>
            Private table_AgentBaseRateChartCalsavo As _AgentBaseRateChartCalsavoDataTable
            
            ''' <summary>
            ''' The owning table calls this when it builds a row, for example through NewRow. Such a
            ''' row stays Detached until it is added to the table's Rows collection, and its columns
            ''' can already be read and written in that state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Same single cast as in the other row types. Accessors below rely on this field
                ' being set before any column is read.
                Me.table_AgentBaseRateChartCalsavo = CType(Me.Table,_AgentBaseRateChartCalsavoDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EffectiveDate() As Date
                Get
                    ' EffectiveDate here carries no null guard, unlike the column of the same name
                    ' in spGetAgentAssetClassByAgent. A missing date in this table fails as a
                    ' plain InvalidCastException.
                    Return CType(Me(Me.table_AgentBaseRateChartCalsavo.EffectiveDateColumn),Date)
                End Get
                Set
                    ' The full Date is stored, time of day included, so a value taken from Now
                    ' keeps its hours and minutes. Use Today or .Date when the entry should start
                    ' at midnight.
                    Me(Me.table_AgentBaseRateChartCalsavo.EffectiveDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain text with no trimming or case change applied, so the code is stored and
            ''' returned exactly as assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAgentCode() As String
                Get
                    Return CType(Me(Me.table_AgentBaseRateChartCalsavo.qAgentCodeColumn),String)
                End Get
                Set
                    Me(Me.table_AgentBaseRateChartCalsavo.qAgentCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String.Equals compares ordinally, so matching this value against qCommAssetClass
            ''' from spGetAgentAssetClassByAgentRow is case-sensitive and counts trailing spaces:
            ''' "AB" and "ab " do not match.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCommAssetClass() As String
                Get
                    Return CType(Me(Me.table_AgentBaseRateChartCalsavo.qCommAssetClassColumn),String)
                End Get
                Set
                    Me(Me.table_AgentBaseRateChartCalsavo.qCommAssetClassColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccountCAT() As String
                Get
                    ' With no null guard, reading AccountCAT on a fresh NewRow before a value is
                    ' set fails with InvalidCastException unless the table gives the column a
                    ' non-null default.
                    Return CType(Me(Me.table_AgentBaseRateChartCalsavo.AccountCATColumn),String)
                End Get
                Set
                    Me(Me.table_AgentBaseRateChartCalsavo.AccountCATColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseRate() As Double
                Get
                    ' Same Double type as BaseRate in spGetAgentAssetClassByAgent, so a value
                    ' copied between the two rows passes without conversion or rounding.
                    Return CType(Me(Me.table_AgentBaseRateChartCalsavo.BaseRateColumn),Double)
                End Get
                Set
                    ' A Decimal passed here widens to Double implicitly, and digits beyond about
                    ' 15 to 17 significant figures are lost in that step.
                    Me(Me.table_AgentBaseRateChartCalsavo.BaseRateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.table_AgentBaseRateChartCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.table_AgentBaseRateChartCalsavo.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like EffectiveDate in this row, KeyInDate keeps the time of day, so sorting rows by
            ''' it orders entries from the same day by their time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.table_AgentBaseRateChartCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.table_AgentBaseRateChartCalsavo.KeyInDateColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class _AgentAttributeCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Row type for the _AgentAttributeCalsavo table. As in the base-rate chart row, every
            ''' column is read without a null guard.
            ''' </summary>
            Private table_AgentAttributeCalsavo As _AgentAttributeCalsavoDataTable
            
            ''' <summary>
            ''' Built the same way as the chart row: the table creates the row with a builder, and
            ''' the cast below fixes which table type the accessors read from.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.table_AgentAttributeCalsavo = CType(Me.Table,_AgentAttributeCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' AgentAttributeCode and AgentAttribute are separate text columns. Setting one leaves
            ''' the other unchanged, so keeping the pair consistent is up to the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AgentAttributeCode() As String
                Get
                    Return CType(Me(Me.table_AgentAttributeCalsavo.AgentAttributeCodeColumn),String)
                End Get
                Set
                    Me(Me.table_AgentAttributeCalsavo.AgentAttributeCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AgentAttribute() As String
                Get
                    Return CType(Me(Me.table_AgentAttributeCalsavo.AgentAttributeColumn),String)
                End Get
                Set
                    Me(Me.table_AgentAttributeCalsavo.AgentAttributeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    ' A missing description does not fall back to an empty string here. Callers
                    ' that want a blank label must test the row with IsNull on the column first.
                    Return CType(Me(Me.table_AgentAttributeCalsavo.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.table_AgentAttributeCalsavo.DescriptionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Short holds -32768 to 32767. With Option Strict Off, an Integer outside that range
            ''' passed to the setter raises OverflowException at the call, before the row is
            ''' changed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SortOrder() As Short
                Get
                    ' The cast unboxes the stored Short. Sorting rows by SortOrder gives numeric
                    ' order, so 2 comes before 10; the same numbers sorted as text would put "10"
                    ' before "2".
                    Return CType(Me(Me.table_AgentAttributeCalsavo.SortOrderColumn),Short)
                End Get
                Set
                    Me(Me.table_AgentAttributeCalsavo.SortOrderColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.table_AgentAttributeCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.table_AgentAttributeCalsavo.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInBy and KeyInDate are independent columns, and writing one does not stamp the
            ''' other. Callers that record who and when must set both.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.table_AgentAttributeCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.table_AgentAttributeCalsavo.KeyInDateColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_GetPaymentFileViewRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Builds the payment row in the same way as the other row types. Every accessor below
            ''' reads through the table field assigned here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast ties every accessor below to sp_GetPaymentFileViewDataTable. Without
                ' this assignment the field would stay Nothing, and each property would fail with
                ' NullReferenceException.
                Me.tablesp_GetPaymentFileView = CType(Me.Table,sp_GetPaymentFileViewDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablesp_GetPaymentFileView.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetPaymentFileView.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BeneficiaryID() As String
                Get
                    ' No null guard, so every payment row is expected to carry a BeneficiaryID,
                    ' even when BeneficiaryName is missing.
                    Return CType(Me(Me.tablesp_GetPaymentFileView.BeneficiaryIDColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetPaymentFileView.BeneficiaryIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BeneficiaryName() As String
                Get
                    ' BeneficiaryName may be missing. Check IsBeneficiaryNameNull before reading
                    ' it.
                    Try 
                        Return CType(Me(Me.tablesp_GetPaymentFileView.BeneficiaryNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' StrongTypingException derives from DataException, so a Catch of
                        ' DataException around a loop over payment rows catches this. It does not
                        ' catch the InvalidCastException from the unguarded columns such as
                        ' BeneficiaryID.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BeneficiaryName' in table 'sp_GetPaymentFileView' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' An empty string is a real value, so IsBeneficiaryNameNull then returns
                    ' False. Only SetBeneficiaryNameNull makes the name missing.
                    Me(Me.tablesp_GetPaymentFileView.BeneficiaryNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The account is held as a String, so leading zeros and separators survive. Converting
            ''' it to a number would drop them: "0012" would become 12.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BeneficiaryBankAcc() As String
                Get
                    Return CType(Me(Me.tablesp_GetPaymentFileView.BeneficiaryBankAccColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetPaymentFileView.BeneficiaryBankAccColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    ' qTrnCode may be missing. Check IsqTrnCodeNull first; a DBNull here raises
                    ' StrongTypingException.
                    Try 
                        Return CType(Me(Me.tablesp_GetPaymentFileView.qTrnCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qTrnCode' in table 'sp_GetPaymentFileView' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing any string, even an empty one, clears the missing state that
                    ' IsqTrnCodeNull reports.
                    Me(Me.tablesp_GetPaymentFileView.qTrnCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qCPCode, BICCode and qCurrencyCode are plain text without null guards. String.Equals
            ''' on them is case-sensitive, so a code in lower case does not match the same code in
            ''' upper case.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Return CType(Me(Me.tablesp_GetPaymentFileView.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetPaymentFileView.qCPCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BICCode() As String
                Get
                    Return CType(Me(Me.tablesp_GetPaymentFileView.BICCodeColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetPaymentFileView.BICCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyCode() As String
                Get
                    Return CType(Me(Me.tablesp_GetPaymentFileView.qCurrencyCodeColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetPaymentFileView.qCurrencyCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Amount is a Decimal, unlike the Double rates in the other rows, so base-10 values
            ''' stay exact: 0.10 + 0.20 gives exactly 0.30. A DBNull in this column throws a plain
            ''' InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Amount() As Decimal
                Get
                    ' The stored Decimal keeps its scale: a value held as 1.50 prints as 1.50 with
                    ' ToString, while 1.5 prints as 1.5. Use a format string when a fixed number
                    ' of decimals is needed.
                    Return CType(Me(Me.tablesp_GetPaymentFileView.AmountColumn),Decimal)
                End Get
                Set
                    ' Summing Amount over rows in Decimal stays exact, so three rows of 0.10 total
                    ' exactly 0.30. A Double passed here is converted at the call, and a value
                    ' beyond the Decimal range raises OverflowException there.
                    Me(Me.tablesp_GetPaymentFileView.AmountColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentMode() As String
                Get
                    Try 
                        ' PaymentMode may be missing. Check IsPaymentModeNull before reading it.
                        Return CType(Me(Me.tablesp_GetPaymentFileView.PaymentModeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentMode' in table 'sp_GetPaymentFileView' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' As with BeneficiaryName, an empty string counts as present, so
                    ' IsPaymentModeNull returns True only for DBNull.
                    Me(Me.tablesp_GetPaymentFileView.PaymentModeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PaymentNo is text, so it keeps leading zeros and sorts as text: "10" comes before
            ''' "9", and "007" differs from "7". Convert to a number before comparing or sorting
            ''' numerically.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentNo() As String
                Get
                    Return CType(Me(Me.tablesp_GetPaymentFileView.PaymentNoColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetPaymentFileView.PaymentNoColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UploadDate() As Date
                Get
                    ' UploadDate and PaymentDate have no null guard. A row missing either date
                    ' fails on read with InvalidCastException.
                    Return CType(Me(Me.tablesp_GetPaymentFileView.UploadDateColumn),Date)
                End Get
                Set
                    Me(Me.tablesp_GetPaymentFileView.UploadDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PaymentDate and UploadDate are separate columns with no ordering check between them
            ''' here, so a PaymentDate earlier than UploadDate is stored without complaint.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentDate() As Date
                Get
                    Return CType(Me(Me.tablesp_GetPaymentFileView.PaymentDateColumn),Date)
                End Get
                Set
                    Me(Me.tablesp_GetPaymentFileView.PaymentDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTranID() As String
                Get
                    Return CType(Me(Me.tablesp_GetPaymentFileView.qTranIDColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetPaymentFileView.qTranIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReferenceNo() As String
                Get
                    Return CType(Me(Me.tablesp_GetPaymentFileView.ReferenceNoColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetPaymentFileView.ReferenceNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Status is free text. Code that branches on it with String.Equals matches case
            ''' exactly, so "A" and "a" take different branches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    Return CType(Me(Me.tablesp_GetPaymentFileView.StatusColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetPaymentFileView.StatusColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentType() As String
                Get
                    Return CType(Me(Me.tablesp_GetPaymentFileView.PaymentTypeColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetPaymentFileView.PaymentTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentGroupName() As String
                Get
                    Try 
                        ' A DBNull in PaymentGroupName raises StrongTypingException here. The same
                        ' applies to BankAccName, StockName, TrnDesc and IDType below.
                        Return CType(Me(Me.tablesp_GetPaymentFileView.PaymentGroupNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentGroupName' in table 'sp_GetPaymentFileView' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetPaymentFileView.PaymentGroupNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BankAccName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetPaymentFileView.BankAccNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BankAccName' in table 'sp_GetPaymentFileView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetPaymentFileView.BankAccNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qPaymentID() As String
                Get
                    Return CType(Me(Me.tablesp_GetPaymentFileView.qPaymentIDColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetPaymentFileView.qPaymentIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetPaymentFileView.StockNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'sp_GetPaymentFileView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetPaymentFileView.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TrnDesc can be missing independently of qTrnCode. A row may have a code with no
            ''' description, or the reverse, so each needs its own check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrnDesc() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetPaymentFileView.TrnDescColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TrnDesc' in table 'sp_GetPaymentFileView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetPaymentFileView.TrnDescColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DebittingBankAcc() As String
                Get
                    ' DebittingBankAcc has no null guard, so it is expected on every row, like
                    ' BeneficiaryBankAcc.
                    Return CType(Me(Me.tablesp_GetPaymentFileView.DebittingBankAccColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetPaymentFileView.DebittingBankAccColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IDType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetPaymentFileView.IDTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'IDType' in table 'sp_GetPaymentFileView' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetPaymentFileView.IDTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBeneficiaryNameNull() As Boolean
                ' Check this before reading BeneficiaryName; when it returns True, that getter
                ' throws.
                Return Me.IsNull(Me.tablesp_GetPaymentFileView.BeneficiaryNameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBeneficiaryNameNull()
                ' Stores DBNull. Afterwards IsBeneficiaryNameNull returns True and the
                ' BeneficiaryName getter throws StrongTypingException until a string is assigned.
                Me(Me.tablesp_GetPaymentFileView.BeneficiaryNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only for DBNull in qTrnCode. An empty string returns False, and the
            ''' getter then returns that empty string instead of throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqTrnCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetPaymentFileView.qTrnCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqTrnCodeNull()
                ' Clears qTrnCode. After this call, IsqTrnCodeNull returns True and reading
                ' qTrnCode throws StrongTypingException.
                Me(Me.tablesp_GetPaymentFileView.qTrnCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPaymentModeNull() As Boolean
                ' Check this before reading PaymentMode; a True result means that getter throws
                ' StrongTypingException.
                Return Me.IsNull(Me.tablesp_GetPaymentFileView.PaymentModeColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
