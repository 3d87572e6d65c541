' Gives typed read and write access to the columns of one result row of the
' spGetMissOutMaturedCshHoldingToGenerateMaturity table held in the DsProGenBo DataSet. Each
' property reads the row's default indexer, keyed by a column object taken from the owning table
' that the row refers to through tablespGetMissOutMaturedCshHoldingToGenerateMaturity, and casts
' the boxed value to the property's declared type. A failed cast becomes a StrongTypingException
' that names the column. Each setter writes back through the same indexer. No property keeps state
' of its own, so every value lives in the DataRow's storage and follows its versioning and change
' tracking.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityRow
            Inherits DataRow
            
            ''' <summary>
            ''' The debugger steps over accessors marked DebuggerNonUserCode. GeneratedCode tags the
            ''' member as produced by the typed DataSet generator, so hand edits here are lost if
            ''' the generator runs again.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAccruedInt() As String
                Get
                    ' With Option Strict Off, CType on the Object returned by the indexer goes
                    ' through the Visual Basic runtime conversion. That conversion raises
                    ' InvalidCastException when the cell holds DBNull, and the Try block exists to
                    ' catch that case.
                    Try 
                        ' The lookup passes the DataColumn object, not a column name, so no name
                        ' search happens on each read. The default indexer returns the Current
                        ' version of the value.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAccruedIntColumn),String)
                    Catch e As InvalidCastException
                        ' The original InvalidCastException is passed as the inner exception, so
                        ' the first cause stays available to anyone who catches the
                        ' StrongTypingException. Callers that may meet an empty cell should test
                        ' it first, for example with DataRow.IsNull on the same column.
                        Throw New StrongTypingException("The value for column 'DRAccruedInt' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                                "rateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing through the DataRow indexer raises the table's ColumnChanging and
                    ' ColumnChanged events. If the row was Unchanged, it becomes Modified, so a
                    ' later adapter update will send this value.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAccruedIntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same read pattern as DRAccruedInt, but keyed to its own column object. Renaming the
            ''' database column changes only the column's name, not this accessor's binding to it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAccruedInt() As String
                Get
                    Try 
                        ' A String cell comes back as the same text. Only a DBNull cell takes the
                        ' exception path below.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAccruedIntColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CRAccruedInt' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                                "rateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter accepts any string, including an empty one, and the table decides
                    ' at assignment whether the value fits the column's rules, such as MaxLength.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAccruedIntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns a Decimal, so an amount keeps its exact base-ten digits, unlike the Double
            ''' columns further down.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortAccreation() As Decimal
                Get
                    Try 
                        ' If the cell holds 1234.50D, CType unboxes it unchanged to 1234.50. A
                        ' DBNull cell raises InvalidCastException, which the Catch below rewraps.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AmortAccreationColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AmortAccreation' in table 'spGetMissOutMaturedCshHoldingToGe"& _ 
                                "nerateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Decimal is boxed when it is stored. Because the property is typed
                    ' Decimal, this setter can never write DBNull into the cell.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AmortAccreationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column read with the same guard. An empty string is a valid value here and
            ''' returns normally. Only a database null throws.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAmortAccre() As String
                Get
                    Try 
                        ' Reads the Current row version. If the row is Deleted, the indexer itself
                        ' throws before any cast takes place.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAmortAccreColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DRAmortAccre' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                                "rateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning the same string that is already stored still fires the
                    ' column-change events, so handlers attached to the table see every write.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Mirrors DRAmortAccre, but reads its own column. Each text column in this row is
            ''' separate, so setting one never changes another.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAmortAccre() As String
                Get
                    Try 
                        ' Cast of the boxed value to String. A DBNull cell leads to the
                        ' StrongTypingException below.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAmortAccreColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CRAmortAccre' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                                "rateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Changes made through this setter stay in memory until the DataSet is saved
                    ' by other code, or until RejectChanges on the row restores the original
                    ' value.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column. Zero is an ordinary value and reads back as 0D. Only DBNull raises
            ''' an exception.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Diminution() As Decimal
                Get
                    Try 
                        ' For a stored value of -250.75D, the getter returns -250.75 exactly, with
                        ' no rounding.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DiminutionColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Diminution' in table 'spGetMissOutMaturedCshHoldingToGenera"& _ 
                                "teMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value type cannot hold Nothing, so a caller who needs to clear this cell
                    ' must assign DBNull.Value through the DataRow indexer directly.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text counterpart read with the same null guard as the other string columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRDiminution() As String
                Get
                    Try 
                        ' The cast returns the stored reference unchanged, and an empty cell never
                        ' reads back as Nothing, because it throws instead.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRDiminutionColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DRDiminution' in table 'spGetMissOutMaturedCshHoldingToGener"& _ 
                                "ateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes through the row indexer. If the row was detached or Added, its
                    ' RowState stays as it was and does not become Modified.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRDiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same pattern applied to the CRDiminution column object.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRDiminution() As String
                Get
                    Try 
                        ' Any DBNull in this cell surfaces to callers as a StrongTypingException
                        ' that names CRDiminution, which helps locate which column was empty.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRDiminutionColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CRDiminution' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                                "rateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The new value becomes the Current version, and the Original version is kept
                    ' until AcceptChanges runs.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRDiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads a text column. Leading zeros or spaces in the stored string are returned as
            ''' they are, since no parsing takes place.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    Try 
                        ' The Visual Basic runtime conversion to String leaves string input
                        ' unchanged. Only the DBNull case fails.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBankAccNoColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qBankAccNo' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                                "Maturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' No trimming or format check is applied here. Any such rule must be enforced
                    ' by the table's column settings or by the caller.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBankAccNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short property, so values must lie between -32768 and 32767 to round-trip through
            ''' this accessor.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIntSector() As Short
                Get
                    Try 
                        ' A boxed Int16 of 7 unboxes to 7. Under Option Strict Off, a value of
                        ' another numeric type would be converted by the runtime if it fits the
                        ' range.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIntSectorColumn),Short)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qIntSector' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                                "Maturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Short is boxed into the row. Whether a wider column type accepts it is
                    ' settled by the DataColumn's own conversion during assignment.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIntSectorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double property, so the stored value is binary floating point and small fractions
            ''' may not be exact.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRank() As Double
                Get
                    Try 
                        ' A stored 2.5 returns 2.5. A DBNull cell throws InvalidCastException,
                        ' which is then rewrapped.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qRankColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qRank' in table 'spGetMissOutMaturedCshHoldingToGenerateMatu"& _ 
                                "rity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Double.NaN is not rejected by this accessor. It is stored as
                    ' whatever the column accepts.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qRankColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain text column with the usual DBNull guard.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Board() As String
                Get
                    Try 
                        ' Returns the stored string. The message below is fixed text, so it always
                        ' mentions DBNull.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BoardColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Board' in table 'spGetMissOutMaturedCshHoldingToGenerateMatu"& _ 
                                "rity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The assignment raises the table's change events before the value is
                    ' committed, and a handler that throws there stops the write.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BoardColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer property that covers the full 32-bit signed range.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseCycle() As Integer
                Get
                    Try 
                        ' If the cell holds 3, the getter returns 3. An empty cell raises the
                        ' wrapped exception, so it never quietly becomes zero.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CloseCycleColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CloseCycle' in table 'spGetMissOutMaturedCshHoldingToGenerat"& _ 
                                "eMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Boxes the Integer and stores it. Calling code that sets this value during a
                    ' loop over the table's rows keeps the same row object, because only the cell
                    ' changes.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CloseCycleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date property, so the getter yields a full date and time value read from the cell.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    Try 
                        ' Unboxes a stored DateTime as it is, including any time-of-day part, with
                        ' no time-zone adjustment in this accessor.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LCDColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LCD' in table 'spGetMissOutMaturedCshHoldingToGenerateMatur"& _ 
                                "ity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The stored value keeps the time part of the Date that was passed in. Callers
                    ' who want only the day must strip it before assigning.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Second date column. It reads and writes on its own, with no check against LCD.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Try 
                        ' A DBNull cell throws here, so a nullable date from the query cannot be
                        ' read through this property without first testing the cell.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.NCDColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NCD' in table 'spGetMissOutMaturedCshHoldingToGenerateMatur"& _ 
                                "ity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' No ordering rule ties this value to LCD. Any date that the column accepts is
                    ' stored.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double column, read with the same null guard as qRank.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndCalc_c() As Double
                Get
                    Try 
                        ' For a stored 0.125, the getter returns 0.125. The cast only unboxes the
                        ' value, so no rounding step is applied.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BndCalc_cColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BndCalc_c' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                                "aturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the Double back. A later read returns exactly the bits that were
                    ' stored.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BndCalc_cColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column used for an exact amount.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExFaceValue() As Decimal
                Get
                    Try 
                        ' If the cell holds 100000D, the getter returns 100000. DBNull leads to
                        ' the StrongTypingException.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExFaceValueColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ExFaceValue' in table 'spGetMissOutMaturedCshHoldingToGenera"& _ 
                                "teMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Boxed Decimal write. RowState moves from Unchanged to Modified on the first
                    ' change.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Another exact Decimal column, read in the same way.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcq() As Decimal
                Get
                    Try 
                        ' Unboxes the stored Decimal. A value of the wrong numeric type would go
                        ' through the Visual Basic runtime conversion instead of failing at once.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ExPreAcq' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                                "turity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the value in the Current version only. The Original version stays for
                    ' comparison until changes are accepted.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column, separate from both ExPreAcq and PreAcqSC. The three properties share
            ''' no storage.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcqSC() As Decimal
                Get
                    Try 
                        ' A DBNull cell here does not affect reads of the neighbouring Decimal
                        ' columns, because each getter checks only its own cell.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqSCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ExPreAcqSC' in table 'spGetMissOutMaturedCshHoldingToGenerat"& _ 
                                "eMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes only this column. No derived or related column is recomputed by the
                    ' setter.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same Decimal pattern, keyed to PreAcqSC.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PreAcqSC() As Decimal
                Get
                    Try 
                        ' A negative stored value such as -12.34D is returned with its sign and
                        ' scale intact.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PreAcqSCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PreAcqSC' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                                "turity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Boxes and stores the Decimal through the row indexer.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PreAcqSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column, read with the same guard as the other amounts.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TestValue() As Decimal
                Get
                    Try 
                        ' Unboxes the Decimal. A DBNull cell is reported through the exception
                        ' below.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.TestValueColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TestValue' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                                "Maturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning 0D stores a real zero, which is different from an empty database
                    ' null.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.TestValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column whose value is returned exactly as the query supplied it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaHedgeTagKey() As String
                Get
                    Try 
                        ' The string comes back without trimming or case change, so comparisons
                        ' against it must allow for any stored padding.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.vaHedgeTagKeyColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'vaHedgeTagKey' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                                "rateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter does not check uniqueness. Any constraint on this column is
                    ' enforced by the table when the value is assigned.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.vaHedgeTagKeyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer column. The getter returns whatever integer is stored, and this accessor
            ''' sets no allowed range of values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iMultiEvtFlag() As Integer
                Get
                    Try 
                        ' If the cell holds 1, the getter returns 1, and 0 reads as 0. Only DBNull
                        ' throws.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.iMultiEvtFlagColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'iMultiEvtFlag' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                                "rateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any Integer value is accepted and boxed into the row.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.iMultiEvtFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double column, read with the same null guard as the other floating-point columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fPriceMultiple() As Double
                Get
                    Try 
                        ' A stored 1.0 returns 1.0. The cast only unboxes the value, so no scaling
                        ' or rounding is applied.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.fPriceMultipleColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'fPriceMultiple' in table 'spGetMissOutMaturedCshHoldingToGen"& _ 
                                "erateMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the Double as given. Zero and negative values go through without any
                    ' check here.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.fPriceMultipleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double column read in the same way as fPriceMultiple.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fRefPrice() As Double
                Get
                    Try 
                        ' Unboxes the Double. A DBNull cell becomes the wrapped exception below.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.fRefPriceColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'fRefPrice' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                                "Maturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the Double into the Current version of the row.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.fRefPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short column, so stored values must fit between -32768 and 32767.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iDelta() As Short
                Get
                    Try 
                        ' A boxed Int16 of -1 unboxes to -1. DBNull goes to the Catch block.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.iDeltaColumn),Short)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'iDelta' in table 'spGetMissOutMaturedCshHoldingToGenerateMatu"& _ 
                                "rity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Short widens as needed when the DataColumn stores it, according to the
                    ' column's declared type.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.iDeltaColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date column holding a full date and time value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Try 
                        ' Unboxes the stored DateTime, keeping its Kind and its time-of-day part.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInDateColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KeyInDate' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                                "aturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the Date exactly as passed. The setter does not stamp the current
                    ' time.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column returned as stored.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Try 
                        ' The cast leaves string input as it is. An empty database value throws
                        ' here instead of returning Nothing.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInByColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KeyInBy' in table 'spGetMissOutMaturedCshHoldingToGenerateMat"& _ 
                                "urity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes the string through the row indexer, which fires the column-change
                    ' events.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column with the same null guard as the others.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Expr1() As String
                Get
                    Try 
                        ' Returns the stored string. Callers get no default value when the cell is
                        ' empty.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr1Column),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Expr1' in table 'spGetMissOutMaturedCshHoldingToGenerateMat"& _ 
                                "urity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigns the string. Any length or constraint check is left to the table.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column read with the usual guard.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEqtLink() As String
                Get
                    Try 
                        ' The cast passes the stored string through unchanged.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qEqtLinkColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qEqtLink' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                                "turity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the string, and the row is marked Modified if it was Unchanged.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qEqtLinkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column, separate from qEqtLink and qCshLink. No accessor keeps them in step
            ''' with each other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBndLink() As String
                Get
                    Try 
                        ' A DBNull cell raises the StrongTypingException that names qBndLink.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBndLinkColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qBndLink' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                                "turity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes only this column's cell.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBndLinkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Last text accessor, using the same read and write pattern as the others.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCshLink() As String
                Get
                    Try 
                        ' Returns the stored string. An empty database value throws here instead
                        ' of yielding Nothing.
                        Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshLinkColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qCshLink' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                                "turity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning here touches only this cell and raises the same change events as
                    ' every other setter in this row class.
                    Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshLinkColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
