Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexPositionMstHstRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these accessors when Just My Code
            ''' is on. Breakpoints belong in the calling code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    ' There is no DBNull handling. If PriceCurr is null in the data, CType cannot
                    ' turn DBNull into a Double and the getter throws InvalidCastException. The
                    ' same holds for every getter in this class, including the String and Date
                    ' ones, so callers must test the column for DBNull first when a null is
                    ' possible.
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.PriceCurrColumn),Double)
                End Get
                Set
                    ' Writes go through the DataRow indexer, so they take part in the row's change
                    ' tracking and raise the table's column change events.
                    Me(Me.tableLorvoVexPositionMstHst.PriceCurrColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PurchaseYTM works like every property in this class. The getter converts the cell
            ''' through the DataColumn object held by the typed table, and the setter writes the
            ''' Double back into that same cell. The row keeps no separate field for the value, so
            ''' each read sees the cell as it is now.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    ' PurchaseYTM, AmortYTM and ValueYTM are Double, which is binary floating
                    ' point. For example, 0.1 + 0.2 gives 0.30000000000000004, so yields should be
                    ' compared with a tolerance, not with =.
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.PurchaseYTMColumn),Double)
                End Get
                Set
                    ' The indexer is given the DataColumn object, not a column name, so the
                    ' DataRow goes straight to the column. It does not search the table's Columns
                    ' collection by name on each write.
                    Me(Me.tableLorvoVexPositionMstHst.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AmortYTM reads the Default row version. Between BeginEdit and EndEdit that is the
            ''' proposed value, and at other times it is the current value. A read during an edit
            ''' therefore sees the unsaved change, and CancelEdit takes it back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortYTM() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.AmortYTMColumn),Double)
                End Get
                Set
                    ' On a deleted row this write throws DeletedRowInaccessibleException. Reads of
                    ' any property in this class throw the same exception on a deleted row,
                    ' because such a row has no current version.
                    Me(Me.tableLorvoVexPositionMstHst.AmortYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' VB's CType from Object converts the value, not just unboxes it. If the cell ever
            ''' held a Decimal or a numeric String, ValueYTM would still return a Double, rounded to
            ''' Double precision, instead of failing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueYTM() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.ValueYTMColumn),Double)
                End Get
                Set
                    ' The setter does no range or sign check, so any Double, negative ones
                    ' included, is stored as given.
                    Me(Me.tableLorvoVexPositionMstHst.ValueYTMColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterestSC() As Decimal
                Get
                    ' Money amounts such as AccruedInterestSC are Decimal and hold base-10 values
                    ' exactly, so 0.1D + 0.2D is exactly 0.3D. Converting between these and the
                    ' Double price and yield properties can round. A Decimal carries up to 28 or
                    ' 29 significant digits, while a Double keeps only about 15 to 17.
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.AccruedInterestSCColumn),Decimal)
                End Get
                Set
                    ' A Decimal keeps its scale. Writing 1.50D stores a value equal to 1.5D, but
                    ' it still prints as 1.50, so code that formats these amounts with ToString
                    ' will show the trailing zero.
                    Me(Me.tableLorvoVexPositionMstHst.AccruedInterestSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AccruedInterest and AccruedInterestSC are separate cells, and nothing here links
            ''' them. Setting one leaves the other unchanged, so the caller must keep any agreement
            ''' between them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.AccruedInterestColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.AccruedInterestColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAccruedInt() As String
                Get
                    ' CType does not turn DBNull into Nothing or an empty string for String
                    ' columns. A null account code here still throws InvalidCastException.
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.DRAccruedIntColumn),String)
                End Get
                Set
                    ' The String setter stores the reference it receives and does not trim, pad or
                    ' change case. With the default binary comparison, a code that has trailing
                    ' spaces does not equal the same code without them.
                    Me(Me.tableLorvoVexPositionMstHst.DRAccruedIntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CRAccruedInt and DRAccruedInt each read and write only their own column. Nothing
            ''' here checks that both are filled, or that they differ.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAccruedInt() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.CRAccruedIntColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.CRAccruedIntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AccIntFx is a Decimal, and a Decimal cannot hold NaN or infinity. Unlike the Double
            ''' properties, arithmetic on it throws OverflowException beyond about 7.9E28 instead of
            ''' giving Infinity.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccIntFx() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.AccIntFxColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.AccIntFxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reading DrAccIntFx touches only its own cell, so a null in CrAccIntFx does not
            ''' affect it. Each getter fails only for a null in its own column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DrAccIntFx() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.DrAccIntFxColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.DrAccIntFxColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CrAccIntFx() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.CrAccIntFxColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.CrAccIntFxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal division is exact only as far as 28 digits. For example, 1D / 3D * 3D gives
            ''' 0.9999999999999999999999999999, not 1, so split amounts such as AmortAccreationSC
            ''' can leave a remainder in the last place.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortAccreationSC() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.AmortAccreationSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.AmortAccreationSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Math.Round on a Decimal rounds half to even by default. Math.Round(2.345D, 2) gives
            ''' 2.34, and passing MidpointRounding.AwayFromZero gives 2.35 instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortAccreation() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.AmortAccreationColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.AmortAccreationColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAmortAccre() As String
                Get
                    ' In VB, Nothing = "" is True, so a caller that compares DRAmortAccre with =
                    ' cannot tell an empty string from Nothing. This getter never returns Nothing
                    ' for a null cell, though, because it throws first.
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.DRAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.DRAmortAccreColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAmortAccre() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.CRAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.CRAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AmortAccreFX, DrAmortAccreFX and CrAmortAccreFX match the AmortAccreation group by
            ''' type, but each maps to its own cell. Changing AmortAccreation leaves AmortAccreFX as
            ''' it was.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortAccreFX() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.AmortAccreFXColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.AmortAccreFXColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DrAmortAccreFX() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.DrAmortAccreFXColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.DrAmortAccreFXColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CrAmortAccreFX() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.CrAmortAccreFXColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.CrAmortAccreFXColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal equality compares by value, so Diminution = 0D is a reliable zero test that
            ''' is also true for 0.00D. The same test on the Double properties can miss values that
            ''' are only nearly zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Diminution() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.DiminutionColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.DiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' To tell a null DRDiminution from a filled one without an exception, call
            ''' DataRow.IsNull with the table's DRDiminutionColumn before calling this getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRDiminution() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.DRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.DRDiminutionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRDiminution() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.CRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.CRDiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' If the ECLTest cell ever held a fractional value, CType to Integer would round it
            ''' half to even. For example, 2.5 reads as 2 and 3.5 reads as 4.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ECLTest() As Integer
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.ECLTestColumn),Integer)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.ECLTestColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValMethod() As String
                Get
                    ' String.IsNullOrEmpty on the result can only ever find an empty string,
                    ' because a null cell throws before any result exists.
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.ValMethodColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.ValMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Under Option Strict On, putting a Double into WTHTax needs an explicit conversion.
            ''' CDec(0.1) gives exactly 0.1D, because the conversion rounds the Double to 15
            ''' significant digits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WTHTax() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.WTHTaxColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.WTHTaxColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DrWTHTax() As String
                Get
                    ' DrWTHTax and CrWTHTax are plain String cells. The setters do not check their
                    ' contents or compare them with each other.
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.DrWTHTaxColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.DrWTHTaxColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CrWTHTax() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.CrWTHTaxColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.CrWTHTaxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qBankAccNo is a String, so leading zeros are kept. Converting it to a number would
            ''' turn 00123 into 123.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.qBankAccNoColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIntSector() As Short
                Get
                    ' qIntSector is a Short, so only values from -32768 to 32767 fit. A sector
                    ' computed as an Integer must be narrowed before assignment, and CShort(40000)
                    ' throws OverflowException.
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.qIntSectorColumn),Short)
                End Get
                Set
                    ' The setter takes a Short, so the range check happens in the caller's
                    ' conversion, before the row is touched. A failed CShort leaves the column as
                    ' it was.
                    Me(Me.tableLorvoVexPositionMstHst.qIntSectorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The qRank setter accepts Double.NaN. Because NaN = NaN is False, equality tests and
            ''' sorts on ranks that contain NaN do not behave as they do for ordinary numbers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRank() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.qRankColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.qRankColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Board() As String
                Get
                    ' An empty Board string is a stored value distinct from DBNull, and the getter
                    ' returns it without error.
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.BoardColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.BoardColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CloseCycle holds Integer values from -2147483648 to 2147483647. With VB's default
            ''' integer overflow checks, adding 1 to Integer.MaxValue throws OverflowException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseCycle() As Integer
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.CloseCycleColumn),Integer)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.CloseCycleColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    ' LCD and NCD are read as Date with no null check. A row missing either date
                    ' throws InvalidCastException here instead of returning Date.MinValue.
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.LCDColumn),Date)
                End Get
                Set
                    ' A Date carries a time of day, so a value set from Now keeps its hours and
                    ' minutes. Compare LCD.Date with the other date's .Date when only the day
                    ' matters.
                    Me(Me.tableLorvoVexPositionMstHst.LCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' NCD and LCD are separate cells, and nothing here keeps NCD later than LCD. NCD minus
            ''' LCD gives a negative TimeSpan when the row holds them the other way round.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.NCDColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BndCalc_c accepts any Double, Infinity and NaN included, with no check in the
            ''' setter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndCalc_c() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.BndCalc_cColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.BndCalc_cColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Multiplying the Decimal ExFaceValue by a Double price needs one side converted. CDec
            ''' of the Double keeps about 15 significant digits, while CDbl of the Decimal can drop
            ''' digits after about 17.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.ExFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.ExFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PreAcqSC, PreAcqFC, ExPreAcq and ExPreAcqSC are four independent Decimal columns. No
            ''' code here converts between them, so each one must be set by itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcq() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.ExPreAcqColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.ExPreAcqColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.ExPreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.ExPreAcqSCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.PreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.PreAcqSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Adding Decimal values in a loop is exact for base-10 inputs. Ten additions of 0.1D
            ''' give exactly 1.0D, while the same loop with Double gives 0.9999999999999999.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TestValue() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.TestValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.TestValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' With the default Option Compare Binary, = on strings is case-sensitive, so "ab" and
            ''' "AB" stored in vaHedgeTagKey count as different keys.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaHedgeTagKey() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.vaHedgeTagKeyColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.vaHedgeTagKeyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The setter accepts any Integer. It does not limit iMultiEvtFlag to 0 and 1 or to any
            ''' other set of values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iMultiEvtFlag() As Integer
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.iMultiEvtFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.iMultiEvtFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Multiplying Double properties compounds rounding. For example, 0.1 * 3 gives
            ''' 0.30000000000000004, so products of fPriceMultiple and a price can differ slightly
            ''' from decimal arithmetic done by hand.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fPriceMultiple() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.fPriceMultipleColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.fPriceMultipleColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fRefPrice() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.fRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.fRefPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iDelta() As Short
                Get
                    ' iDelta is also a Short and has the same -32768 to 32767 limit as qIntSector.
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.iDeltaColumn),Short)
                End Get
                Set
                    ' Because the setter takes a Short, a caller holding an Integer must narrow it
                    ' first. The value never reaches the cell if that narrowing overflows.
                    Me(Me.tableLorvoVexPositionMstHst.iDeltaColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValFlag and ValMethod are independent cells. Setting one does not read or change the
            ''' other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValFlag() As Integer
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.ValFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.ValFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Dividing by a Double such as Duration does not throw when the divisor is zero. It
            ''' gives Infinity, or NaN for zero divided by zero, and that result then spreads
            ''' through later arithmetic.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Duration() As Double
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.DurationColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.DurationColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityProfit() As Decimal
                Get
                    ' MaturityProfit can hold negative amounts. The Decimal type and the setter
                    ' put no lower bound on it.
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.MaturityProfitColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.MaturityProfitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Select Case on qInvType compares using the file's Option Compare setting. Under
            ''' Binary, a lower-case value will not match an upper-case Case label.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.qInvTypeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.qInvTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BCC() As String
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.BCCColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.BCCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Under Option Strict Off, assigning True to this Integer property stores -1, not 1,
            ''' because CInt(True) is -1 in VB.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshMstAccruedValuation() As Integer
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.CshMstAccruedValuationColumn),Integer)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.CshMstAccruedValuationColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PreAcqFC() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.PreAcqFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.PreAcqFCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GLPrefix() As String
                Get
                    ' VB's & operator treats Nothing as an empty string, but a null GLPrefix
                    ' throws in this getter before any concatenation can happen.
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.GLPrefixColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.GLPrefixColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAgentCode() As String
                Get
                    ' qAgentCode is returned as stored. Strings are immutable, so changing the
                    ' returned value does not touch the row until the setter is called.
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.qAgentCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.qAgentCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' KeyInDate has the same rule as LCD and NCD: a null value throws on read.
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.KeyInDateColumn),Date)
                End Get
                Set
                    ' The setter stores the Date as given. It does not fill in KeyInDate from the
                    ' clock or drop the time of day.
                    Me(Me.tableLorvoVexPositionMstHst.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' KeyInBy is not filled in or checked by this setter, so whatever text the
                    ' caller passes is what gets stored.
                    Return CType(Me(Me.tableLorvoVexPositionMstHst.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexPositionMstHst.KeyInByColumn) = value
                End Set
            End Property
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pGetCurrentEquityHoldingByFIFORow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The constructor is Friend and takes a DataRowBuilder, which user code cannot create.
            ''' Rows come from the table's own row creation, not from New.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor must run first, because Me.Table is only set once the
                ' DataRowBuilder has attached the row to its table.
                MyBase.New(rb)
                ' This cast ties the row to its typed table. It only succeeds when the owning
                ' table is a pGetCurrentEquityHoldingByFIFODataTable, and every property below
                ' reads its column through the field it fills.
                Me.tablepGetCurrentEquityHoldingByFIFO = CType(Me.Table,pGetCurrentEquityHoldingByFIFODataTable)
            End Sub
            
            ''' <summary>
            ''' qMasterID is read like the other String cells. If the table has a unique constraint
            ''' on this column, a duplicate written through the setter raises ConstraintException at
            ''' once, or at EndEdit when the row is inside an edit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablepGetCurrentEquityHoldingByFIFO.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reading qFundCode touches only its own cell. A null in any other column of the row
            ''' does not stop this getter from working.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepGetCurrentEquityHoldingByFIFO.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like every typed property in this class, qStockCode reaches its column through the
            ''' table field filled in the constructor, not by a name lookup.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepGetCurrentEquityHoldingByFIFO.qStockCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    ' Unlike FreezeUnit, UnitFaceValue has no try/catch. A null value here
                    ' surfaces as InvalidCastException, not StrongTypingException.
                    Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    ' The setter writes a boxed Decimal. After a write the cell no longer holds
                    ' DBNull, so the getter stops throwing for this row.
                    Me(Me.tablepGetCurrentEquityHoldingByFIFO.UnitFaceValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FreezeUnit() As Decimal
                Get
                    ' Only InvalidCastException is caught. Any other failure inside the Try, such
                    ' as DeletedRowInaccessibleException from a deleted row, passes through
                    ' unchanged.
                    Try 
                        ' FreezeUnit is the only getter in this file that guards its cast. DBNull
                        ' cannot be cast to Decimal, so the InvalidCastException is caught and
                        ' rethrown as a StrongTypingException that names the column and table and
                        ' keeps the original exception as the inner exception.
                        Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.FreezeUnitColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Code that catches StrongTypingException for a null FreezeUnit will not
                        ' catch nulls from the other getters in this file. Those let the raw
                        ' InvalidCastException escape.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FreezeUnit' in table 'pGetCurrentEquityHoldingByFIFO' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' The setter takes a Decimal, so it can never store DBNull. Clearing the value
                    ' needs a direct write of DBNull.Value to the column.
                    Me(Me.tablepGetCurrentEquityHoldingByFIFO.FreezeUnitColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
