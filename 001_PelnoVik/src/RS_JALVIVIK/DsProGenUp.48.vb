' Gives typed Decimal access to the columns of two DataRow subclasses nested in the DsProGenUp
' DataSet, so callers read and write fields through properties instead of by column name or index.
' Each accessor reaches its DataColumn through a typed table reference kept on the row, then goes
' through the DataRow indexer, so System.Data's column type checks, change events and edit
' buffering still apply. The BoAAAUPricingInputTrnLimitRow getters convert the stored value
' directly. The sp_GenerateUPFeeRow getters turn a DBNull read into a StrongTypingException. Where
' an IsXxxNull function and a SetXxxNull method exist for a column, callers test with the first
' before reading and use the second to clear the value, because the Decimal setters cannot store
' DBNull.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits DataSet
    
    Partial Public Class BoAAAUPricingInputTrnLimitRow
        Inherits DataRow
        
        ''' <summary>
        ''' The getter has no Try block. A DBNull in this column therefore surfaces as the raw
        ''' InvalidCastException from the conversion, not as the StrongTypingException that the fee
        ''' row below raises. Callers that may meet empty values must catch that exception type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EqualCreditAmt() As Decimal
            Get
                ' CType from the Object the indexer returns to Decimal uses the Visual Basic
                ' runtime conversion. A stored 250.75D comes back as 250.75D. DBNull throws
                ' InvalidCastException. A row that has been deleted cannot have its current
                ' version read, so the indexer itself throws first.
                Return CType(Me(Me.tableBoAAAUPricingInputTrnLimit.EqualCreditAmtColumn),Decimal)
            End Get
            Set
                ' The Decimal is boxed and handed to the DataRow indexer, which checks it against
                ' the column's DataType and raises ColumnChanging and ColumnChanged. Between
                ' BeginEdit and EndEdit the value stays a proposed value until the edit is
                ' accepted. Because value is typed Decimal, this setter can never write DBNull.
                Me(Me.tableBoAAAUPricingInputTrnLimit.EqualCreditAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes a column separate from EqualCreditAmt, so setting one leaves the other
        ''' unchanged. A caller that updates both must assign each property in turn.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EqualCreditUnit() As Decimal
            Get
                ' Decimal keeps fractional values exact. A stored 12.3456D is returned unchanged,
                ' with no binary floating-point rounding.
                Return CType(Me(Me.tableBoAAAUPricingInputTrnLimit.EqualCreditUnitColumn),Decimal)
            End Get
            Set
                ' Assigning 0D stores a real zero, which is not the same as an empty column. After
                ' this setter runs, a later read returns 0 rather than failing.
                Me(Me.tableBoAAAUPricingInputTrnLimit.EqualCreditUnitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same direct-conversion pattern as the credit columns. A DBNull read here throws
        ''' InvalidCastException without a column-specific message.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContRedeemAmt() As Decimal
            Get
                ' On a row created with the table's NewRow and never given a value for this
                ' column, the cell holds the column's DefaultValue, which is DBNull unless one is
                ' configured. In that case this conversion throws.
                Return CType(Me(Me.tableBoAAAUPricingInputTrnLimit.ContRedeemAmtColumn),Decimal)
            End Get
            Set
                ' The write happens immediately on the row held in its table. If the table is part
                ' of a DataSet being enumerated or bound, listeners see the change at once through
                ' the column-change events.
                Me(Me.tableBoAAAUPricingInputTrnLimit.ContRedeemAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last accessor of the pricing-input row. Like the three before it, it has no
        ''' companion null test, so callers cannot ask beforehand whether a read will fail.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContRedeemUnit() As Decimal
            Get
                ' A value stored as 1000D is returned as 1000D. Only the conversion can fail, and
                ' it fails on DBNull or on a row whose current version is unavailable.
                Return CType(Me(Me.tableBoAAAUPricingInputTrnLimit.ContRedeemUnitColumn),Decimal)
            End Get
            Set
                ' Setting the same value twice still raises the column-change events each time.
                ' Handlers must tolerate repeated identical values.
                Me(Me.tableBoAAAUPricingInputTrnLimit.ContRedeemUnitColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_GenerateUPFeeRow
        Inherits DataRow
        
        ''' <summary>
        ''' Friend access plus the DataRowBuilder parameter means rows are created by their table,
        ''' through NewRow or the table's row factory, not by outside assemblies. The builder binds
        ''' the new row to the table that created it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor must run first. It attaches the row to its table, and the
            ' following line reads Me.Table.
            MyBase.New(rb)
            ' Caches the owning table cast to its typed class, so every property below reaches its
            ' DataColumn objects directly instead of looking columns up by name. If the row
            ' belonged to a table of another type, this cast would throw InvalidCastException
            ' during construction.
            Me.tablesp_GenerateUPFee = CType(Me.Table,sp_GenerateUPFeeDataTable)
        End Sub
        
        ''' <summary>
        ''' Every getter in this class follows the same pattern: a typed read wrapped so that a
        ''' DBNull cell produces StrongTypingException naming the column and table. Callers should
        ''' call IsManagementFeeNull first when the stored procedure result may leave the column
        ''' empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ManagementFee() As Decimal
            Get
                ' The Try covers only the conversion. Exceptions of other types, such as reading a
                ' deleted row, pass through unchanged.
                Try 
                    ' If the cell holds 125.50D, the result is 125.50D. If it holds DBNull, the VB
                    ' conversion throws InvalidCastException, which the Catch below rewraps.
                    Return CType(Me(Me.tablesp_GenerateUPFee.ManagementFeeColumn),Decimal)
                Catch e As InvalidCastException
                    ' Keeps the original InvalidCastException as InnerException, so the full
                    ' conversion stack trace survives while the message names the column. Any
                    ' InvalidCastException from this read is reported as a DBNull value.
                    Throw New StrongTypingException("The value for column 'ManagementFee' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a Decimal replaces a DBNull set earlier by SetManagementFeeNull.
                ' Afterwards IsManagementFeeNull returns False.
                Me(Me.tablesp_GenerateUPFee.ManagementFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads its own column through the cached table reference. An empty TrusteeFee throws even
        ''' when ManagementFee on the same row holds a value, because each column is checked on its
        ''' own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFee() As Decimal
            Get
                Try 
                    ' A stored 0D returns 0 without error. Only DBNull, not zero, leads to the
                    ' exception.
                    Return CType(Me(Me.tablesp_GenerateUPFee.TrusteeFeeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TrusteeFee' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.TrusteeFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading this property in a loop over many rows throws on the first empty cell and stops
        ''' the loop. Test with IsAuditorFeeNull first to skip or default such rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AuditorFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.AuditorFeeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AuditorFee' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.AuditorFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The exception message is a fixed string built into the Throw. Renaming the column in the
        ''' schema would not change the text unless the class is regenerated.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.CustodianFeeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CustodianFee' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.CustodianFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning through this setter while the table enforces constraints runs the usual
        ''' DataRow validation. An exception from a column expression or a read-only column comes
        ''' from the indexer, not from this code.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrokerageFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.BrokerageFeeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BrokerageFee' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.BrokerageFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Getter and setter share one column. Storing -5D and reading it back returns -5D, since
        ''' no range check exists in this property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngRebate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.MngRebateColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MngRebate' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.MngRebateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads a column distinct from CustodianFee. The two are stored and converted
        ''' independently, so neither value is derived from the other here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OneDayCustodianFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.OneDayCustodianFeeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OneDayCustodianFee' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.OneDayCustodianFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept separate from MngRebate. Writing this property leaves MngRebate untouched, and each
        ''' can be DBNull independently.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OneDayMngRebate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.OneDayMngRebateColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OneDayMngRebate' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.OneDayMngRebateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other one-day columns, it is a plain stored value. Any relation to BrokerageFee
        ''' is established by whatever fills the row, not by this property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OneDayBrokerageFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.OneDayBrokerageFeeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OneDayBrokerageFee' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.OneDayBrokerageFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The numbered charge columns each map to their own DataColumn. Code that sums them must
        ''' read OthCharges1Fee, OthCharges2Fee and OthCharges3Fee separately and handle a DBNull in
        ''' any of them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCharges1Fee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.OthCharges1FeeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OthCharges1Fee' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.OthCharges1FeeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCharges2Fee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.OthCharges2FeeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OthCharges2Fee' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.OthCharges2FeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty LicenseFee throws StrongTypingException with 'LicenseFee' in the message, which
        ''' tells which column of the result was empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LicenseFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.LicenseFeeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LicenseFee' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.LicenseFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A caller reading this column and GSTMngFee together gets two separately stored Decimals.
        ''' Neither property computes the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTRevCharge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.GSTRevChargeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GSTRevCharge' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.GSTRevChargeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' With a cell value of 18.00D, the getter returns 18.00D. The Decimal keeps the scale
        ''' stored in the column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTMngFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.GSTMngFeeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GSTMngFee' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.GSTMngFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The exception from this getter has the InvalidCastException as InnerException. Logging
        ''' code that inspects inner exceptions sees the conversion failure.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTTrusteeFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.GSTTrusteeFeeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GSTTrusteeFee' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.GSTTrusteeFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter writes with no rounding or scaling. A value such as 3.333333D is stored
        ''' exactly as given, within Decimal's precision.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAuditorFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.GSTAuditorFeeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GSTAuditorFee' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.GSTAuditorFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The column is reached through the cached typed table, so a read costs one indexer call
        ''' plus the conversion, with no name lookup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTCustodianFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.GSTCustodianFeeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GSTCustodianFee' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.GSTCustodianFeeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTBrokerageFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.GSTBrokerageFeeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GSTBrokerageFee' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.GSTBrokerageFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This and the other numbered GST columns follow one another. Updating one does not
        ''' propagate to the others or to the related fee columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTOthCharges1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.GSTOthCharges1Column),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GSTOthCharges1' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.GSTOthCharges1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTOthCharges2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.GSTOthCharges2Column),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GSTOthCharges2' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.GSTOthCharges2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property name and the column it reads both use the plural spelling, while the fee
        ''' property above uses LicenseFee. The two are different columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTLicensesFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.GSTLicensesFeeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GSTLicensesFee' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.GSTLicensesFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Placed after GSTLicensesFee in the class, but it reads its own column. Order of
        ''' properties in code has no effect on column order in the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCharges3Fee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.OthCharges3FeeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OthCharges3Fee' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.OthCharges3FeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shares the Decimal read pattern. A row whose stored value is 42.75D returns 42.75D, and
        ''' a DBNull raises StrongTypingException mentioning 'AUMCharges1Fee'.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AUMCharges1Fee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.AUMCharges1FeeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AUMCharges1Fee' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.AUMCharges1FeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads a separate column from AUMCharges1Fee, so both must be checked or read
        ''' individually when handling a fee row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AUMCharges2Fee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.AUMCharges2FeeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AUMCharges2Fee' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.AUMCharges2FeeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTOthCharges3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.GSTOthCharges3Column),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GSTOthCharges3' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.GSTOthCharges3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A value set here stays on the row until the row is changed again or its changes are
        ''' rejected. RejectChanges restores the original version, which may be DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAUMCharges1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.GSTAUMCharges1Column),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GSTAUMCharges1' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.GSTAUMCharges1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last typed accessor of the fee row. It follows the same wrapped-conversion
        ''' pattern as every getter in this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAUMCharges2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateUPFee.GSTAUMCharges2Column),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GSTAUMCharges2' in table 'sp_GenerateUPFee' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateUPFee.GSTAUMCharges2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses DataRow.IsNull on the cached column object, which does not throw for an empty cell.
        ''' This makes it the safe way to test the column before reading ManagementFee.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsManagementFeeNull() As Boolean
            ' Returns True for a DBNull cell. It returns False for any stored Decimal, including
            ' 0D.
            Return Me.IsNull(Me.tablesp_GenerateUPFee.ManagementFeeColumn)
        End Function
        
        ''' <summary>
        ''' Because the ManagementFee setter takes a Decimal, clearing the column to DBNull requires
        ''' this method.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetManagementFeeNull()
            ' Convert.DBNull is the same object as DBNull.Value. If the column's AllowDBNull is
            ' False, this assignment throws NoNullAllowedException from the indexer.
            Me(Me.tablesp_GenerateUPFee.ManagementFeeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pairs with SetTrusteeFeeNull. After that method runs, this returns True and reading
        ''' TrusteeFee throws until a Decimal is assigned again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrusteeFeeNull() As Boolean
            ' Reading the null state of a deleted row's current version throws like any other
            ' current-version read.
            Return Me.IsNull(Me.tablesp_GenerateUPFee.TrusteeFeeColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull through the same indexer as the setter, so change events fire exactly as
        ''' for a normal assignment.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrusteeFeeNull()
            Me(Me.tablesp_GenerateUPFee.TrusteeFeeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Typical use is to read AuditorFee only when this returns False, or else substitute a
        ''' default such as 0D.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAuditorFeeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.AuditorFeeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAuditorFeeNull()
            ' After this line, IsAuditorFeeNull returns True, and reading AuditorFee raises
            ' StrongTypingException.
            Me(Me.tablesp_GenerateUPFee.AuditorFeeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks only CustodianFee. A row can report False here while OneDayCustodianFee is still
        ''' DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCustodianFeeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.CustodianFeeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCustodianFeeNull()
            ' Clears the column to DBNull without checking the current value. Calling it on an
            ' already empty cell still raises the change events.
            Me(Me.tablesp_GenerateUPFee.CustodianFeeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets a caller branch on an empty BrokerageFee without the exception cost of a failed
        ''' typed read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBrokerageFeeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateUPFee.BrokerageFeeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBrokerageFeeNull()
            ' A following BrokerageFee assignment overwrites this DBNull with a Decimal.
            Me(Me.tablesp_GenerateUPFee.BrokerageFeeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMngRebateNull() As Boolean
            ' Returns True only when the MngRebate cell holds DBNull. A negative or zero rebate is
            ' reported as not null.
            Return Me.IsNull(Me.tablesp_GenerateUPFee.MngRebateColumn)
        End Function
        
        ''' <summary>
        ''' This is the last null-clearing helper shown in the class. It mirrors the others: assign
        ''' DBNull, then the paired Is function returns True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMngRebateNull()
            ' If the row is inside BeginEdit, the DBNull is held as a proposed value until EndEdit
            ' accepts it or CancelEdit discards it.
            Me(Me.tablesp_GenerateUPFee.MngRebateColumn) = System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
