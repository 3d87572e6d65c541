' Gives typed read and write access to the columns of one row of the cash-holding select table
' inside the DsProGenBo data set. Each property finds its DataColumn through the row's table field
' and reads or writes the row's Object indexer, casting the result to the property's type. Every
' getter turns an InvalidCastException, which is what the cast raises on DBNull, into a
' StrongTypingException that names the column and table and keeps the original exception as its
' inner one. Setters write straight through the indexer, so ADO.NET column validation and change
' tracking apply to each assignment. No property depends on another or on call order, but a column
' holding DBNull must be tested before its getter is used.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetCashHoldingSelectRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Reads and writes one text column of this row; DebuggerNonUserCode makes a debugger
            ''' with Just My Code step over this accessor, so a failure surfaces at the caller's
            ''' line rather than inside the property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property DRDiminution() As String
                Get
                    ' With Option Strict Off, CType on the Object from the indexer goes through
                    ' the Visual Basic runtime conversion, which throws InvalidCastException for
                    ' DBNull instead of returning Nothing, so a null column never reads as an
                    ' empty or missing string here.
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRDiminutionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The wrapped exception keeps the cast failure as InnerException; the two
                        ' literal halves join into one unbroken table name, so the full name can
                        ' be searched for in logged messages.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DRDiminution' in table 'pvLorvoVexPositionMstHstGetCashHold"& _ 
                                "ingSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning through the DataRow indexer raises the table's ColumnChanging and
                    ' ColumnChanged events and, on an attached row that was Unchanged, moves its
                    ' RowState to Modified, so a later adapter update will send this value.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRDiminutionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property CRDiminution() As String
                Get
                    Try 
                        ' An empty string stored in the column is a valid value and comes back as
                        ' ""; only DBNull, or a value the conversion rejects, reaches the Catch
                        ' below.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRDiminutionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CRDiminution' in table 'pvLorvoVexPositionMstHstGetCashHold"& _ 
                                "ingSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' If the column has a MaxLength set, the DataRow rejects a longer string with
                    ' an ArgumentException, and the row keeps its previous value.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRDiminutionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    Try 
                        ' Reading any column of a Deleted row throws
                        ' DeletedRowInaccessibleException, which is not an InvalidCastException,
                        ' so it escapes this Catch unwrapped.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qBankAccNoColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qBankAccNo' in table 'pvLorvoVexPositionMstHstGetCashHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing to a Deleted row likewise throws from the indexer, so the row must
                    ' still be live before this setter is used.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qBankAccNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short property, so its values are confined to -32768 through 32767 on both read and
            ''' write.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qIntSector() As Short
                Get
                    Try 
                        ' The runtime conversion to Short is checked: a stored boxed Integer of
                        ' 40000 raises OverflowException rather than InvalidCastException, so that
                        ' error is not turned into a StrongTypingException and reaches the caller
                        ' as is.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qIntSectorColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qIntSector' in table 'pvLorvoVexPositionMstHstGetCashHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter takes a Short, so it can only store a number in range and can
                    ' never store DBNull; clearing the column needs a direct indexer write.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qIntSectorColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qRank() As Double
                Get
                    Try 
                        ' Conversion to Double has no special case for NaN or infinity, so a
                        ' stored NaN is returned as NaN without error; only DBNull or an
                        ' unconvertible value throws.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qRankColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qRank' in table 'pvLorvoVexPositionMstHstGetCashHoldingSel"& _ 
                                "ect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Double is boxed as written, with no rounding applied by this setter.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qRankColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Board() As String
                Get
                    Try 
                        ' Same pattern as the other text getters: a DBNull board value throws
                        ' rather than returning a default, so callers that want "" for a missing
                        ' value must test for DBNull first.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BoardColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Board' in table 'pvLorvoVexPositionMstHstGetCashHoldingSel"& _ 
                                "ect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes go straight into the current version of the row; if the row is inside
                    ' BeginEdit, the value stays proposed until EndEdit.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BoardColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property CloseCycle() As Integer
                Get
                    Try 
                        ' Conversion to Integer is checked, so a boxed Long of 3,000,000,000
                        ' raises OverflowException, which bypasses the Catch; DBNull still becomes
                        ' StrongTypingException.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CloseCycleColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CloseCycle' in table 'pvLorvoVexPositionMstHstGetCashHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any Integer, including zero and negatives, is stored as given; this setter
                    ' applies no range rule of its own.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CloseCycleColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    Try 
                        ' There is no fallback date: DBNull throws instead of yielding
                        ' Date.MinValue, so any placeholder date has to be supplied by the caller.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LCDColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LCD' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelec"& _ 
                                "t' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Date is stored with whatever Kind and time part it carries; no time-zone
                    ' or date-only adjustment happens here.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LCDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Try 
                        ' This getter checks only its own column, so code that compares this date
                        ' with the LCD value must confirm both columns are non-null before reading
                        ' either.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.NCDColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'NCD' in table 'pvLorvoVexPositionMstHstGetCashHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Setting this column does not touch or validate LCD; any ordering between the
                    ' two dates is not enforced in this row class.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.NCDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property BndCalc_c() As Double
                Get
                    Try 
                        ' Returns the stored Double unchanged; a DBNull here throws even when
                        ' other numeric columns of the same row hold values.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BndCalc_cColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BndCalc_c' in table 'pvLorvoVexPositionMstHstGetCashHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BndCalc_cColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ExFaceValue() As Decimal
                Get
                    Try 
                        ' Decimal keeps base-10 values exact, so a stored 0.1 reads back as
                        ' exactly 0.1, unlike the Double columns of this row, where the same
                        ' figure is held in binary.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExFaceValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ExFaceValue' in table 'pvLorvoVexPositionMstHstGetCashHold"& _ 
                                "ingSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Decimal is written as is; scale and precision limits, if any, come from
                    ' the column or the database, not from this setter.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExFaceValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ExPreAcq() As Decimal
                Get
                    Try 
                        ' As with every getter in this row, a missing value is reported as
                        ' StrongTypingException, so a zero is never silently returned for DBNull.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExPreAcqColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ExPreAcq' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExPreAcqColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ExPreAcqSC() As Decimal
                Get
                    Try 
                        ' Another Decimal read: conversion of a stored Decimal is a plain
                        ' unboxing, so the only expected failure is a DBNull column.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExPreAcqSCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ExPreAcqSC' in table 'pvLorvoVexPositionMstHstGetCashHold"& _ 
                                "ingSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExPreAcqSCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property PreAcqSC() As Decimal
                Get
                    Try 
                        ' Reads independently of ExPreAcqSC; this class keeps no link between the
                        ' two values.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PreAcqSCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PreAcqSC' in table 'pvLorvoVexPositionMstHstGetCashHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PreAcqSCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property TestValue() As Decimal
                Get
                    Try 
                        ' Returns the stored Decimal with no rounding; a DBNull value throws
                        ' StrongTypingException.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.TestValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TestValue' in table 'pvLorvoVexPositionMstHstGetCashHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.TestValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property vaHedgeTagKey() As String
                Get
                    Try 
                        ' Returns whatever text is stored, with no trimming, so trailing spaces
                        ' kept by the database are part of the returned key.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.vaHedgeTagKeyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'vaHedgeTagKey' in table 'pvLorvoVexPositionMstHstGetCashHo"& _ 
                                "ldingSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.vaHedgeTagKeyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property iMultiEvtFlag() As Integer
                Get
                    Try 
                        ' The getter returns any Integer stored; nothing here limits the value to
                        ' 0 or 1, so callers that treat it as a flag must decide how other values
                        ' count.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.iMultiEvtFlagColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'iMultiEvtFlag' in table 'pvLorvoVexPositionMstHstGetCashHo"& _ 
                                "ldingSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' No validation of allowed values is done before the write.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.iMultiEvtFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property fPriceMultiple() As Double
                Get
                    Try 
                        ' The multiple is returned exactly as stored; a stored 0 comes back as 0,
                        ' and nothing here guards later divisions by it.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.fPriceMultipleColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'fPriceMultiple' in table 'pvLorvoVexPositionMstHstGetCashHo"& _ 
                                "ldingSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.fPriceMultipleColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property fRefPrice() As Double
                Get
                    Try 
                        ' DBNull throws StrongTypingException; a stored numeric value of another
                        ' type, such as Decimal, is converted to Double by the runtime.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.fRefPriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'fRefPrice' in table 'pvLorvoVexPositionMstHstGetCashHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.fRefPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property iDelta() As Short
                Get
                    Try 
                        ' Negative values pass through unchanged, e.g. a stored -5 reads as -5; as
                        ' with qIntSector, an out-of-range boxed Integer raises OverflowException
                        ' outside the Catch.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.iDeltaColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'iDelta' in table 'pvLorvoVexPositionMstHstGetCashHoldingS"& _ 
                                "elect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Like the other Short setters, this cannot store a value outside the Short
                    ' range or DBNull.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.iDeltaColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Try 
                        ' The full stored DateTime, including its time of day, is returned; no
                        ' truncation to a date is done.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.KeyInDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate' in table 'pvLorvoVexPositionMstHstGetCashHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Try 
                        ' Returns the stored text; DBNull throws, so rows without this value must
                        ' be tested before reading.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.KeyInByColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'pvLorvoVexPositionMstHstGetCashHoldingS"& _ 
                                "elect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.KeyInByColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Expr1() As String
                Get
                    Try 
                        ' Text read with no transformation; DBNull throws StrongTypingException
                        ' naming Expr1.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr1Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'pvLorvoVexPositionMstHstGetCashHoldingSel"& _ 
                                "ect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qEqtLink() As String
                Get
                    Try 
                        ' Each of the link columns is read on its own; this class does not require
                        ' any of them to be present when another is.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qEqtLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qEqtLink' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qEqtLinkColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qBndLink() As String
                Get
                    Try 
                        ' A DBNull in this column throws even when the other link columns hold
                        ' text.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qBndLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qBndLink' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qBndLinkColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qCshLink() As String
                Get
                    Try 
                        ' Returns the stored link text as is; "" and DBNull are distinct, and only
                        ' DBNull throws.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCshLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCshLink' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCshLinkColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qDerLink() As String
                Get
                    Try 
                        ' Same handling as the other link getters: DBNull is reported as
                        ' StrongTypingException with the column name in the message.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qDerLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qDerLink' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qDerLinkColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property ISINCode() As String
                Get
                    Try 
                        ' Returns whatever text is stored, with no length or format check in this
                        ' getter.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ISINCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ISINCode' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter writes the text without validating its form; only column-level
                    ' rules such as MaxLength apply.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ISINCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property qAssetClass() As String
                Get
                    Try 
                        ' Text read with no mapping; DBNull throws rather than returning a default
                        ' class.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qAssetClassColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'pvLorvoVexPositionMstHstGetCashHold"& _ 
                                "ingSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qAssetClassColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Try 
                        ' Returns the stored text unchanged; a DBNull value throws
                        ' StrongTypingException.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StockNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'pvLorvoVexPositionMstHstGetCashHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StockNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Description() As String
                Get
                    Try 
                        ' Text read; callers showing this in a UI must handle DBNull first, since
                        ' the getter never returns Nothing.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DescriptionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'pvLorvoVexPositionMstHstGetCashHol"& _ 
                                "dingSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DescriptionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Property Expr2() As String
                Get
                    Try 
                        ' Same pattern as Expr1; the two columns are read independently.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr2Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Expr2' in table 'pvLorvoVexPositionMstHstGetCashHoldingSel"& _ 
                                "ect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Like every setter in this row class, this one writes through the indexer, so
                    ' column validation and row change tracking apply to it.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr2Column) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
