' Gives typed, per-column access to one row of the spGetMissOutMaturedCshHoldingToGenerateMaturity
' table in the DsProGenBo dataset. Every property follows the same two-step pattern. It looks up
' the column object through the row's owning table reference,
' tablespGetMissOutMaturedCshHoldingToGenerateMaturity, and then reads or writes the cell through
' the DataRow indexer. Reads convert the stored object with CType, so a DBNull cell fails the
' conversion and is rethrown as a StrongTypingException naming the column and table. Writes go
' straight to the indexer, so DataRow change tracking, column type conversion and table
' constraints all apply to every assignment made here.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Data

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityRow
        Inherits DataRow
        
        ''' <summary>
        ''' Decimal amount column. Its getter returns a value type, so it can never hand back
        ''' Nothing; an empty cell can only surface as the exception below.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                ' Only the conversion sits inside the Try, so only InvalidCastException is
                ' translated; any other exception from the indexer, such as reading a deleted or
                ' detached row, reaches the caller unchanged.
                Try 
                    ' The indexer takes the DataColumn object rather than a name, so no name
                    ' lookup happens. It returns the row's default version: the proposed value
                    ' while an edit is open, otherwise the current value.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AccruedInterestColumn),Decimal)
                Catch e As InvalidCastException
                    ' Example: if the stored procedure returned NULL for this column, the cell
                    ' holds DBNull.Value, CType to Decimal throws InvalidCastException, and the
                    ' caller receives a StrongTypingException with that cast as InnerException.
                    Throw New StrongTypingException("The value for column 'AccruedInterest' in table 'spGetMissOutMaturedCshHoldingToGenerateMatu"& _ 
                            "rity' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the indexer raises the table's ColumnChanging and
                ' ColumnChanged events and moves an Unchanged row to Modified. Because of that,
                ' setting a value equal to the old one still marks the row as changed.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AccruedInterestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column stored next to AccruedInterest. A DBNull cell is not turned into Nothing
        ''' or an empty string; reading it throws.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                Try 
                    ' CType from Object to String runs the Visual Basic string conversion, which
                    ' rejects DBNull with InvalidCastException. That is what routes an empty cell
                    ' into the Catch below.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAccruedIntColumn),String)
                Catch e As InvalidCastException
                    ' The message text is built by concatenation only to split the long table name
                    ' across source lines. The joined text reads as a single unbroken table name.
                    Throw New StrongTypingException("The value for column 'DRAccruedInt' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturi"& _ 
                            "ty' is DBNull.", e)
                End Try
            End Get
            Set
                ' A String value is stored as is. The column's own MaxLength, if the table sets
                ' one, is checked by the DataColumn, not here.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second string column of the AccruedInterest group; read and write behave exactly as
        ''' DRAccruedInt does.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Try 
                    ' Same default-version read as the other getters: during an open BeginEdit on
                    ' this row, this returns the uncommitted value.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAccruedIntColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CRAccruedInt' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturit"& _ 
                            "y' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing here while another column of the same row throws in its getter is
                ' allowed, because each property touches only its own cell.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column heading the second amount group, followed by DRAmortAccre and
        ''' CRAmortAccre.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                Try 
                    ' An Object holding a boxed Decimal converts directly. Any other stored
                    ' numeric type would be converted by CType rather than rejected, but
                    ' out-of-range values would raise OverflowException, which is not caught.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AmortAccreationColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AmortAccreation' in table 'spGetMissOutMaturedCshHoldingToGenerateMatu"& _ 
                            "rity' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Decimal is boxed into Object for the indexer. The DataColumn then converts
                ' it to the column's DataType if the two differ.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AmortAccreationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column of the AmortAccreation group.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Try 
                    ' Throws StrongTypingException for DBNull, so callers that may see NULL from
                    ' the procedure must test the cell before reading.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAmortAccreColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DRAmortAccre' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturit"& _ 
                            "y' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column of the AmortAccreation group, mirroring DRAmortAccre.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Try 
                    ' A string column may legitimately hold an empty string; only DBNull, not "",
                    ' takes the exception path.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAmortAccreColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CRAmortAccre' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturit"& _ 
                            "y' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column heading the third amount group with DRDiminution and CRDiminution.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                Try 
                    ' Example: a cell holding 1250.75D comes back as 1250.75; a DBNull cell throws
                    ' instead of returning 0.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DiminutionColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Diminution' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assignments happen one cell at a time. Setting several columns without BeginEdit
                ' raises change events after each one.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column of the Diminution group.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRDiminutionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DRDiminution' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturit"& _ 
                            "y' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column of the Diminution group, read and written like DRDiminution.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRDiminutionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CRDiminution' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturit"& _ 
                            "y' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column read and written through the same typed-indexer pattern; no format is
        ''' checked on the way in or out.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBankAccNoColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qBankAccNo' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBankAccNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short column. The getter narrows the stored object with CType.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                Try 
                    ' Example: a stored Int16 of 7 returns 7. If the column ever held a wider
                    ' integer such as 40000, CType would throw OverflowException, which this Catch
                    ' does not translate.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIntSectorColumn),Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qIntSector' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Short value is widened into Object on assignment. The column's DataType
                ' decides the stored type, not this property.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIntSectorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double column, read through a CType to Double.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                Try 
                    ' Double values such as NaN or infinity stored in the cell come back
                    ' unchanged, because only DBNull is treated as an error.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qRankColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qRank' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qRankColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column following the same read-throws-on-DBNull rule as the other string
        ''' properties.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Board() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BoardColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Board' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BoardColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column. As with every value-typed property here, there is no in-band empty
        ''' value: a DBNull cell makes the getter throw rather than return 0.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                Try 
                    ' CType on Object performs a Visual Basic numeric conversion, so a boxed Long
                    ' or Decimal in the cell would also convert if it fits in 32 bits.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CloseCycleColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CloseCycle' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CloseCycleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column. Date is a value type, so an unset cell cannot come back as Nothing; it
        ''' throws like the numeric columns.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Try 
                    ' Returns the stored DateTime as is, including its time part and Kind. No
                    ' date-only truncation happens in this getter.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LCDColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LCD' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' The assigned Date replaces the whole cell value. The column's DateTimeMode, not
                ' this setter, governs how Kind is stored.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column read and written like LCD, with the same DBNull behaviour.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.NCDColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'NCD' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.NCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double column using the plain cast-or-throw getter.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BndCalc_cColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BndCalc_c' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BndCalc_cColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column; a NULL in the result set makes reads throw rather than yield zero.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                Try 
                    ' Example: 100000D stored returns 100000D exactly. Decimal keeps scale, so
                    ' 100000.00D keeps its two decimal places as well.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExFaceValueColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ExFaceValue' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturit"& _ 
                            "y' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column read and written through the same pattern as ExFaceValue.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcq() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ExPreAcq' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column; its getter and setter differ from ExPreAcq only in the column object
        ''' used.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcqSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqSCColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ExPreAcqSC' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column handled exactly like ExPreAcqSC.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PreAcqSCColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PreAcqSC' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PreAcqSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column with the usual cast-or-StrongTypingException getter and pass-through
        ''' setter.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.TestValueColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TestValue' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.TestValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column; the getter throws on DBNull, so an absent value must be detected before
        ''' reading.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.vaHedgeTagKeyColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'vaHedgeTagKey' in table 'spGetMissOutMaturedCshHoldingToGenerateMatur"& _ 
                            "ity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column. Because the getter cannot express absence, any DBNull cell must be
        ''' tested before a read.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                Try 
                    ' Example: a stored 1 returns 1 and a stored 0 returns 0; only DBNull leads to
                    ' the StrongTypingException.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.iMultiEvtFlagColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'iMultiEvtFlag' in table 'spGetMissOutMaturedCshHoldingToGenerateMatur"& _ 
                            "ity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double column read via CType to Double.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Try 
                    ' Only InvalidCastException is caught here. A deleted row raises its own
                    ' DataRow exception, which passes through untouched.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.fPriceMultipleColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'fPriceMultiple' in table 'spGetMissOutMaturedCshHoldingToGenerateMatu"& _ 
                            "rity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.fPriceMultipleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double column handled like fPriceMultiple.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.fRefPriceColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'fRefPrice' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.fRefPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short column, converted with the same narrowing CType as qIntSector.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                Try 
                    ' Example: a stored Int16 of -1 returns -1. Values outside the Short range
                    ' would raise OverflowException rather than StrongTypingException.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.iDeltaColumn),Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'iDelta' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.iDeltaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column with the same throw-on-DBNull read as LCD and NCD.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'KeyInDate' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column; writes go through the indexer, so the row's change tracking records each
        ''' assignment.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInByColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'KeyInBy' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column accessed by the name it has in the table; it is handled like every other
        ''' string column here.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Expr1() As String
            Get
                Try 
                    ' Same default-version read: an open edit on this row makes this return the
                    ' proposed value.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Expr1' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column using the standard typed getter and setter pair.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEqtLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qEqtLinkColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qEqtLink' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qEqtLinkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column and last property of the row. Its getter and setter behave exactly like
        ''' qEqtLink.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBndLink() As String
            Get
                Try 
                    ' A DBNull cell makes the CType fail and turns into a StrongTypingException
                    ' naming this column.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBndLinkColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qBndLink' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                ' As with every setter in this row, no validation happens before the indexer. Type
                ' conversion and any table constraints are the DataColumn's responsibility.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBndLinkColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
