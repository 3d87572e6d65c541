' Typed row classes for two tables of the DsProGenUp DataSet expose each column as a named
' property over the base DataRow indexer. Every getter fetches the boxed cell through a column
' object of the owning typed table and converts it with CType. Every setter writes back through
' the same indexer, so change tracking and column validation stay with DataRow. The second class
' casts and caches its typed table once in its constructor, and all its properties read columns
' through that cached reference. The two classes treat DBNull differently: the first lets the
' conversion's InvalidCastException escape, while the second rewraps it as StrongTypingException.
Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAAUPricingTrnMCRExtRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Each property of this row class indexes Me with a column object taken from
        ''' tableBoAAAUPricingTrnMCRExt rather than with a column name, which avoids a name lookup
        ''' on every access. No getter in this class catches anything. Reading a cell that holds
        ''' DBNull therefore throws InvalidCastException directly from CType, so code that may meet
        ''' an empty cell has to test it before calling these getters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotGainsBC() As Decimal
            Get
                ' The indexer returns Object, so CType compiles to a runtime Visual Basic
                ' conversion rather than a plain unboxing. A boxed Decimal 1250.75 comes back as
                ' 1250.75, while DBNull.Value cannot convert and raises InvalidCastException.
                ' Option Strict Off does not change this, because CType is an explicit conversion.
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.TotGainsBCColumn),Decimal)
            End Get
            Set
                ' Writing through the indexer hands the boxed Decimal to DataRow, which checks it
                ' against the column and stores it as the row's current value. It also raises the
                ' table's column-changing and column-changed events, so listeners see every
                ' assignment made through these setters.
                Me(Me.tableBoAAAUPricingTrnMCRExt.TotGainsBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClassNAVBC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.ClassNAVBCColumn),Decimal)
            End Get
            Set
                ' On a row already in its table, the first write moves RowState from Unchanged to
                ' Modified and keeps the earlier value as the Original version, so GetChanges or
                ' an adapter update sees the change.
                Me(Me.tableBoAAAUPricingTrnMCRExt.ClassNAVBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClassNAVBFBC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.ClassNAVBFBCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.ClassNAVBFBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClassGainsBC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.ClassGainsBCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.ClassGainsBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClassCapFXAdjBC() As Decimal
            Get
                ' ClassCapFXAdjBC is read and written on exactly the same terms as its neighbours:
                ' one column object, one CType, no null guard.
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.ClassCapFXAdjBCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.ClassCapFXAdjBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClassNAVFC() As Decimal
            Get
                ' The row never derives this value from ClassNAVBC or any other property. Each FC
                ' and BC figure is stored and read as its own column, so keeping them consistent
                ' is up to whatever fills the row.
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.ClassNAVFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.ClassNAVFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClassNAVBFFC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.ClassNAVBFFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.ClassNAVBFFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClassGainsFC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.ClassGainsFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.ClassGainsFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeeBC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.MngFeeBCColumn),Decimal)
            End Get
            Set
                ' A caller passing Nothing stores 0, not DBNull, because Nothing becomes the
                ' Decimal default before the setter body runs. These setters therefore cannot
                ' clear a cell.
                Me(Me.tableBoAAAUPricingTrnMCRExt.MngFeeBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFeeBC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.TrusteeFeeBCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.TrusteeFeeBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LicenseFeeBC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.LicenseFeeBCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.LicenseFeeBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AUMCharges1BC() As Decimal
            Get
                ' AUMCharges1BC and AUMCharges2BC are separate cells. The digit is part of the
                ' column name only, and the code does no indexing between them.
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.AUMCharges1BCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.AUMCharges1BCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AUMCharges2BC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.AUMCharges2BCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.AUMCharges2BCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeBC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.PerfFeeBCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.PerfFeeBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeCBC() As Decimal
            Get
                ' PerfFeeCBC differs from PerfFeeBC only in the column object it passes to the
                ' indexer. Because both are Decimal, exchanging the two column references would
                ' swap the values with no error.
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.PerfFeeCBCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.PerfFeeCBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngRebateBC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.MngRebateBCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.MngRebateBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTMngFeeBC() As Decimal
            Get
                ' GST figures are separate columns as well. Nothing in this row computes
                ' GSTMngFeeBC from MngFeeBC, so changing one leaves the other as it was.
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.GSTMngFeeBCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.GSTMngFeeBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTTrusteeFeeBC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.GSTTrusteeFeeBCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.GSTTrusteeFeeBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTLicenseFeeBC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.GSTLicenseFeeBCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.GSTLicenseFeeBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAUMCharges1BC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.GSTAUMCharges1BCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.GSTAUMCharges1BCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAUMCharges2BC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.GSTAUMCharges2BCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.GSTAUMCharges2BCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTPerfFeeBC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.GSTPerfFeeBCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.GSTPerfFeeBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTPerfFeeCBC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.GSTPerfFeeCBCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.GSTPerfFeeCBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RoundingBC() As Decimal
            Get
                ' The row applies no rounding of its own when this or any other value is read or
                ' written. The boxed Decimal keeps the scale the cell holds, so 0.005 stays 0.005.
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.RoundingBCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.RoundingBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFNAVMCR() As Double
            Get
                ' BFNAVMCR and TNAVMCR return Double, unlike the Decimal amounts above. Mixing the
                ' two in an expression widens the Decimal to Double, so ClassNAVBC * BFNAVMCR
                ' yields a Double and carries binary floating-point rounding.
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.BFNAVMCRColumn),Double)
            End Get
            Set
                ' A Decimal passed to this setter widens implicitly to Double before it is boxed
                ' into the cell, so any digits beyond Double precision are lost at this point.
                Me(Me.tableBoAAAUPricingTrnMCRExt.BFNAVMCRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TNAVMCR() As Double
            Get
                ' Reading a Double cell returns the stored binary value as it is. A cell written
                ' from the Decimal 0.1 comes back as the Double nearest 0.1, not as an exact
                ' tenth.
                Return CType(Me(Me.tableBoAAAUPricingTrnMCRExt.TNAVMCRColumn),Double)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnMCRExt.TNAVMCRColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pBoAAAUPricingTrnSelectMultiClassUPRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend keeps construction inside this assembly, so code outside it cannot create rows
        ''' with New. The DataRowBuilder argument carries the owning table that the base constructor
        ''' binds the row to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' This call sets Me.Table, which is why the cast below follows it. Visual Basic also
            ' requires MyBase.New to be the first statement of the constructor.
            MyBase.New(rb)
            ' Caching the table as its typed class lets every property read typed column objects
            ' such as qFundCodeColumn without casting Table on each access. The cast throws
            ' InvalidCastException unless the builder's table is a
            ' pBoAAAUPricingTrnSelectMultiClassUPDataTable or a type derived from it.
            Me.tablepBoAAAUPricingTrnSelectMultiClassUP = CType(Me.Table,pBoAAAUPricingTrnSelectMultiClassUPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' Every getter in this class follows this Try pattern. The InvalidCastException
                ' that CType raises for a DBNull cell reaches the caller as StrongTypingException,
                ' with the original kept as InnerException. Any other InvalidCastException from
                ' the conversion is rewrapped the same way and carries the same DBNull wording.
                Try 
                    ' A DBNull cell fails this String conversion instead of yielding Nothing, so a
                    ' missing fund code surfaces as the exception below rather than as a null
                    ' reference later on.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is built from two literals joined with & across a line
                    ' continuation, and the joined text names the column and the table. e is
                    ' passed as the inner exception, so the original conversion stack is kept.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'pBoAAAUPricingTrnSelectMultiClassUP' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                ' Setters take no Try. A value the column cannot accept is rejected by DataRow
                ' itself, and that exception comes out of the indexer unchanged.
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.FundNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'pBoAAAUPricingTrnSelectMultiClassUP' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UTFlag() As Short
            Get
                Try 
                    ' Only InvalidCastException is caught. If the cell held a number outside the
                    ' Short range of -32768 to 32767, such as 40000, the OverflowException from
                    ' this narrowing would reach the caller unwrapped.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.UTFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTFlag' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                ' With Option Strict Off, an Integer argument is narrowed to Short at the call
                ' site, so assigning 40000 throws OverflowException before this setter is reached.
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.UTFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCycle() As Integer
            Get
                Try 
                    ' A boxed Short or Byte in the cell widens to Integer without error, while
                    ' DBNull still ends in StrongTypingException.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.FundCycleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundCycle' in table 'pBoAAAUPricingTrnSelectMultiClassUP' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.FundCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qValDate() As Date
            Get
                Try 
                    ' CType to Date returns the stored DateTime unchanged, time of day included.
                    ' Nothing here trims qValDate to a calendar day, so comparisons with
                    ' LastValDate see any time part the cells carry.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.qValDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qValDate' in table 'pBoAAAUPricingTrnSelectMultiClassUP' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                ' Passing Nothing stores Date.MinValue, the Date default, rather than leaving an
                ' empty cell.
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.qValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastValDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.LastValDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastValDate' in table 'pBoAAAUPricingTrnSelectMultiClassUP"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.LastValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Frequency() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.FrequencyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Frequency' in table 'pBoAAAUPricingTrnSelectMultiClassUP' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.FrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode1() As String
            Get
                Try 
                    ' qFundCode1 is a column of its own. The row neither copies it from qFundCode
                    ' nor compares the two, so they can differ.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.qFundCode1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode1' in table 'pBoAAAUPricingTrnSelectMultiClassUP"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.qFundCode1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Try 
                    ' The currency code is returned exactly as stored, with no trimming or case
                    ' change, so padded values keep their padding.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.qCurrencyCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCurrencyCode' in table 'pBoAAAUPricingTrnSelectMultiClass"& _ 
                            "UP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.BuyPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyPrice' in table 'pBoAAAUPricingTrnSelectMultiClassUP' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.BuyPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceChange() As Decimal
            Get
                Try 
                    ' A negative PriceChange converts like any other Decimal and keeps its sign.
                    ' CType adds no check on range or sign.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.PriceChangeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceChange' in table 'pBoAAAUPricingTrnSelectMultiClassUP"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.PriceChangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAV() As Decimal
            Get
                Try 
                    ' For a DBNull cell the message ends with "is DBNull.". The split between the
                    ' two literals falls inside that word and has no effect on the text.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.NAVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAV' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.NAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitRatio() As Double
            Get
                Try 
                    ' UnitRatio is a Double among Decimal columns. NAV * UnitRatio widens NAV to
                    ' Double, so 100.5 * 2 gives the Double 201. Assigning such a product to a
                    ' Decimal property narrows it back implicitly under Option Strict Off.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.UnitRatioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitRatio' in table 'pBoAAAUPricingTrnSelectMultiClassUP' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.UnitRatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckZero() As Decimal
            Get
                Try 
                    ' CheckZero and the three check columns after it are plain Decimal reads. The
                    ' row computes none of them, so their values are whatever the table was filled
                    ' with.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.CheckZeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckZero' in table 'pBoAAAUPricingTrnSelectMultiClassUP' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.CheckZeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBFTB() As Decimal
            Get
                Try 
                    ' CheckBFTB is read on the same terms as CheckZero, so a DBNull cell here also
                    ' surfaces as StrongTypingException, naming this column.
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.CheckBFTBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckBFTB' in table 'pBoAAAUPricingTrnSelectMultiClassUP' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.CheckBFTBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.CheckBSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckBS' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.CheckBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckTB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.CheckTBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckTB' in table 'pBoAAAUPricingTrnSelectMultiClassUP' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a check value leaves NAV, BuyPrice and the other check columns
                ' untouched, because each setter changes one cell only.
                Me(Me.tablepBoAAAUPricingTrnSelectMultiClassUP.CheckTBColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
