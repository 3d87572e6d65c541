' Exposes one row of the pBoAAAUPricingTrnSelectByCompanyByState table inside the DsProGenUp
' DataSet as typed properties, so callers read and write cells as String, Integer, Decimal or Date
' instead of Object. Each getter fetches its cell through the DataRow indexer, using a DataColumn
' taken from the row's tablepBoAAAUPricingTrnSelectByCompanyByState field, and converts it with
' CType. A DBNull cell makes that conversion fail, and the InvalidCastException is rethrown as a
' StrongTypingException that names the column and table. Each setter writes its value straight
' back through the same indexer, so DataRow's versioning, change events and constraint checks
' apply to every assignment.
Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pBoAAAUPricingTrnSelectByCompanyByStateRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Reads and writes the CloseFlag cell as a String. The column object comes from the
            ''' table field, so the lookup is by DataColumn reference rather than by name, and no
            ''' name search in the column collection happens on each access.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseFlag() As String
                Get
                    ' Only InvalidCastException is caught. Any other failure from the indexer
                    ' passes to the caller unchanged, such as DeletedRowInaccessibleException when
                    ' this row has been deleted.
                    Try 
                        ' The indexer returns the value as Object. VB's CType from DBNull.Value to
                        ' String raises InvalidCastException, and that is how a null cell is
                        ' detected here without an explicit IsNull test.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CloseFlagColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Wraps the cast failure so the caller sees which column was null, and the
                        ' original exception stays available as InnerException. To avoid the
                        ' throw, test the cell with IsNull on the same DataColumn before reading.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CloseFlag' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' Writing through DataRow's indexer makes the table raise ColumnChanging and
                    ' ColumnChanged, and a previously Unchanged row becomes Modified. The
                    ' assignment throws if the column is read-only or the row is deleted.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CloseFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The only Integer property of this row. A stored 2 reads back as 2, but a DBNull cell
            ''' raises StrongTypingException instead of returning 0, so a missing value never turns
            ''' into a silent default.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PubPriceRnding() As Integer
                Get
                    Try 
                        ' CType on the boxed cell uses VB's runtime conversion. A boxed Int32
                        ' converts directly, while DBNull.Value has no numeric conversion and
                        ' fails into the Catch below.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.PubPriceRndingColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PubPriceRnding' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning an Integer stores it boxed. If the column's DataType differs,
                    ' DataRow converts it on storage, and a value it cannot convert raises
                    ' ArgumentException at this line.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.PubPriceRndingColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps the exact base-10 value of the cell, scale included: a stored 12.50
            ''' reads back as 12.50, with no binary rounding of the kind a Double would introduce.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrMngFee() As Decimal
                Get
                    ' The same guard is repeated in every getter of this row, so each property
                    ' fails on its own column only. Reading OvrMngFee from a row whose other cells
                    ' are DBNull still succeeds.
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrMngFeeColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OvrMngFee' in table 'pBoAAAUPricingTrnSelectByCompanyByState' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrMngFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same read pattern as OvrMngFee. A negative or positive Decimal comes back unchanged,
            ''' because the getter applies no sign or range check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrMngRebate() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrMngRebateColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OvrMngRebate' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Nothing here validates the rebate against OvrMngFee. Any relation between
                    ' the two cells must be enforced by the caller or by constraints on the table.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrMngRebateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns the raw Decimal cell with no rounding or scaling. Any presentation or
            ''' rounding rule has to be applied by the code that consumes the value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrTrusteeFee() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrTrusteeFeeColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OvrTrusteeFee' in table 'pBoAAAUPricingTrnSelectByCompanyByState' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrTrusteeFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A caller that wants zero for a missing value must first check IsNull with
            ''' OvrCustodianFeeColumn, because this getter throws rather than defaulting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrCustodianFee() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrCustodianFeeColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OvrCustodianFee' in table 'pBoAAAUPricingTrnSelectByCompanyByS"& _ 
                                "tate' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Once any value is assigned here, the cell is no longer DBNull, and later
                    ' reads of OvrCustodianFee succeed instead of throwing.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrCustodianFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Setting 0D stores a real zero, which is distinct from DBNull: afterwards the getter
            ''' returns 0 instead of throwing StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrTaxIncToday() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrTaxIncTodayColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OvrTaxIncToday' in table 'pBoAAAUPricingTrnSelectByCompanyByS"& _ 
                                "tate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrTaxIncTodayColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Shaped like OvrTaxIncToday but backed by a separate column. Nothing in either
            ''' property keeps the two values consistent with each other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrTaxDefToday() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrTaxDefTodayColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OvrTaxDefToday' in table 'pBoAAAUPricingTrnSelectByCompanyByS"& _ 
                                "tate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrTaxDefTodayColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Inside a BeginEdit on this row, the getter returns the value proposed since then,
            ''' because while editing the indexer's default version is Proposed rather than Current.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrDistribution() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrDistributionColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OvrDistribution' in table 'pBoAAAUPricingTrnSelectByCompanyBy"& _ 
                                "State' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Inside an edit, this write changes only the proposed version. Events and the
                    ' Modified state then take effect when EndEdit commits it, and CancelEdit
                    ' discards it.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrDistributionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The String cell is returned as stored, without trimming or case folding. A
            ''' comparison against a status text is therefore sensitive to case and whitespace
            ''' unless the caller normalises it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DistriStatus() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DistriStatusColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DistriStatus' in table 'pBoAAAUPricingTrnSelectByCompanyByStat"& _ 
                                "e' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DistriStatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns a Date (System.DateTime), including any time-of-day part. Its Kind follows
            ''' the column's DateTimeMode and the stored value, not anything in this getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastCalculation() As Date
                Get
                    Try 
                        ' A Date cell holding DBNull fails the same way as the numeric ones. No
                        ' minimum date is substituted for a missing value.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.LastCalculationColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LastCalculation' in table 'pBoAAAUPricingTrnSelectByCompanyBy"& _ 
                                "State' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.LastCalculationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An empty string is a valid value and reads back as empty. Only DBNull triggers the
            ''' exception, so an empty remark and a missing one stay distinguishable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Remarks() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.RemarksColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Remarks' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.RemarksColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Setting Date.Now stores the full timestamp. Nothing here truncates it to a day, so
            ''' equality tests against a date-only value can fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.KeyInDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate' in table 'pBoAAAUPricingTrnSelectByCompanyByState' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A plain String round trip with no length check in the property itself. If the column
            ''' has a MaxLength, DataRow enforces it by throwing ArgumentException on a longer
            ''' value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.KeyInByColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'pBoAAAUPricingTrnSelectByCompanyByState' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal, while the similarly named OthCharges1Rate is typed String. Combining the
            ''' two arithmetically therefore requires parsing that rate first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OthCharges1() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthCharges1Column),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OthCharges1' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthCharges1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Its similarly named OthCharges2Rate is Decimal, unlike OthCharges1Rate, so the two
            ''' charge pairs in this row are read in different ways.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OthCharges2() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthCharges2Column),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OthCharges2' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthCharges2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Spelled with the plural "Licenses", unlike LicenseFeeRate and OvrLicenseFee. The
            ''' accessor LicensesFeesColumn must match exactly when renaming or searching.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LicensesFees() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.LicensesFeesColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LicensesFees' in table 'pBoAAAUPricingTrnSelectByCompanyByStat"& _ 
                                "e' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.LicensesFeesColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read and written like the other Decimal charge cells. GSTRevChargeBF and
            ''' OvrGSTRevCharge are separate columns, each with its own property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GSTRevCharge() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GSTRevChargeColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'GSTRevCharge' in table 'pBoAAAUPricingTrnSelectByCompanyByStat"& _ 
                                "e' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GSTRevChargeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed String although OthCharges2Rate is Decimal. A value such as "0.5" must be
            ''' converted by the caller, and the setter accepts any text the column allows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OthCharges1Rate() As String
                Get
                    Try 
                        ' The text is returned verbatim, with no culture-aware parsing. Converting
                        ' it with the wrong culture could misread a decimal separator.
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthCharges1RateColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OthCharges1Rate' in table 'pBoAAAUPricingTrnSelectByCompanyBy"& _ 
                                "State' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthCharges1RateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Decimal rate: 0.5 is stored and read back as the number 0.5 with no parsing, in
            ''' contrast to the String-typed OthCharges1Rate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OthCharges2Rate() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthCharges2RateColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OthCharges2Rate' in table 'pBoAAAUPricingTrnSelectByCompanyBy"& _ 
                                "State' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthCharges2RateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Another String-typed rate. Like OthCharges1Rate, its text is returned exactly as
            ''' stored, and any numeric use needs an explicit conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LicenseFeeRate() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.LicenseFeeRateColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LicenseFeeRate' in table 'pBoAAAUPricingTrnSelectByCompanyByS"& _ 
                                "tate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.LicenseFeeRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The Decimal rate is returned unscaled. Whether it holds 10 or 0.10 is decided by
            ''' whoever wrote it, not by this property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GSTFeeRate() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GSTFeeRateColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'GSTFeeRate' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GSTFeeRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Decimal cell with the usual null guard. Assigning it affects only
            ''' OvrAuditorFeeColumn and raises change events for that column alone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrAuditorFee() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrAuditorFeeColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OvrAuditorFee' in table 'pBoAAAUPricingTrnSelectByCompanyByStat"& _ 
                                "e' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrAuditorFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Stands apart from OthCharges1 and OthCharges1BF. Writing one of these three leaves
            ''' the other two untouched, since each setter targets its own column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrOthCharges1() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrOthCharges1Column),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OvrOthCharges1' in table 'pBoAAAUPricingTrnSelectByCompanyByS"& _ 
                                "tate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrOthCharges1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same pattern as OvrOthCharges1 on its own column. A DBNull here does not affect
            ''' reads of OthCharges2 or OthCharges2BF.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrOthCharges2() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrOthCharges2Column),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OvrOthCharges2' in table 'pBoAAAUPricingTrnSelectByCompanyByS"& _ 
                                "tate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrOthCharges2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads OvrLicenseFeeColumn, which is distinct from LicensesFeesColumn. Confusing the
            ''' two accessors when editing would silently read the wrong cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrLicenseFee() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrLicenseFeeColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OvrLicenseFee' in table 'pBoAAAUPricingTrnSelectByCompanyByState"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrLicenseFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Decimal cell with the usual guard. A StrongTypingException from this getter names
            ''' OvrGSTRevCharge, which helps tell it apart from the GSTRevCharge failures.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrGSTRevCharge() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrGSTRevChargeColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OvrGSTRevCharge' in table 'pBoAAAUPricingTrnSelectByCompanyBy"& _ 
                                "State' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrGSTRevChargeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An independent cell: setting OthCharges1 does not update OthCharges1BF, or the
            ''' reverse, because each setter writes only its own column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OthCharges1BF() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthCharges1BFColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OthCharges1BF' in table 'pBoAAAUPricingTrnSelectByCompanyBySt"& _ 
                                "ate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthCharges1BFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same independent handling as OthCharges1BF. A caller that needs the two values to
            ''' agree must assign both.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OthCharges2BF() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthCharges2BFColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OthCharges2BF' in table 'pBoAAAUPricingTrnSelectByCompanyBySt"& _ 
                                "ate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthCharges2BFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads LicensesFeesBFColumn, plural spelling included. A DBNull there raises
            ''' StrongTypingException on read, even when LicensesFees itself has a value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LicensesFeesBF() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.LicensesFeesBFColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LicensesFeesBF' in table 'pBoAAAUPricingTrnSelectByCompanyByS"& _ 
                                "tate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.LicensesFeesBFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Paired by name with GSTRevCharge, but no shared storage or computation links the two
            ''' properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GSTRevChargeBF() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GSTRevChargeBFColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'GSTRevChargeBF' in table 'pBoAAAUPricingTrnSelectByCompanyByS"& _ 
                                "tate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GSTRevChargeBFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The last Decimal property of this row, following the same null guard and direct
            ''' write-back. Its setter marks the row Modified like any other assignment.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrBrokerageFee() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrBrokerageFeeColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OvrBrokerageFee' in table 'pBoAAAUPricingTrnSelectByCompanyByS"& _ 
                                "tate' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value goes straight into the cell with no range check. A negative
                    ' brokerage amount is stored unless a constraint or handler on the table
                    ' rejects it.
                    Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrBrokerageFeeColumn) = value
                End Set
            End Property
            
        End Class
    End Class
End Namespace
