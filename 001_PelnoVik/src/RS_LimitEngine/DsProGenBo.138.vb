' Exposes one row of the v_LorvoVexPositionMstHst table in the DsProGenBo DataSet as typed
' properties. Each getter reads its column through the DataRow indexer, keyed by the column object
' on the row's table reference, and unboxes the value with CType; each setter writes back through
' the same indexer. Some getters wrap the cast in Try and turn the InvalidCastException raised by
' a DBNull value into a StrongTypingException that names the column. The others let the cast
' exception escape unchanged. The IsXNull/SetXNull pairs at the end cover the null side: test with
' IsXNull before reading a guarded property, and use SetXNull to store DBNull, after which that
' property's getter throws.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class v_LorvoVexPositionMstHstRow
            Inherits DataRow
            
            ''' <summary>
            ''' Both accessors go through the DataRow indexer keyed by the table's CshTypeDesc
            ''' column object, so the value lives in the row's own storage and no field of this
            ''' class holds it. Reading while the column holds DBNull throws. Test with
            ''' IsCshTypeDescNull first, or clear the column with SetCshTypeDescNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshTypeDesc() As String
                Get
                    ' The Try exists because CType of DBNull.Value to String raises
                    ' InvalidCastException. Catching only that type lets any other exception, such
                    ' as DeletedRowInaccessibleException for a deleted row, pass out unchanged.
                    Try 
                        ' The indexer returns the row's default version: the proposed value while
                        ' an edit opened with BeginEdit is pending, otherwise the current value.
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CshTypeDescColumn),String)
                    Catch e As InvalidCastException
                        ' Rewraps the cast failure so callers get a StrongTypingException whose
                        ' message names the column and table. The original InvalidCastException is
                        ' kept as InnerException.
                        Throw New StrongTypingException("The value for column 'CshTypeDesc' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning through the indexer stores the value in the row. For an attached
                    ' row whose state is Unchanged, it also moves RowState to Modified, so later
                    ' change tracking sees the edit.
                    Me(Me.tablev_LorvoVexPositionMstHst.CshTypeDescColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short column with the guarded getter. For example, after Inactive = 1 the getter
            ''' returns 1 and IsInactiveNull returns False. After SetInactiveNull the getter throws
            ''' StrongTypingException rather than returning 0.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Inactive() As Short
                Get
                    Try 
                        ' CType on the boxed Object runs the VB runtime conversion, which also
                        ' accepts other numeric boxes and narrows them to Short. DBNull is the
                        ' case it rejects, and the Catch below handles it.
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.InactiveColumn),Short)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Inactive' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.InactiveColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded String accessor. IsqCountryIDNull and SetqCountryIDNull near the end of the
            ''' class are its null-check partners.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCountryID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qCountryIDColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qCountryID' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.qCountryIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unlike the guarded properties, this getter has no Try, so a DBNull value surfaces as
            ''' the raw InvalidCastException from CType, not a StrongTypingException. A caller that
            ''' cannot rule out DBNull can test the row's IsNull on CloseCycleColumn before reading.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseCycle() As Integer
                Get
                    ' For example, a stored 3 comes back as 3, while a stored DBNull throws
                    ' InvalidCastException at this cast.
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CloseCycleColumn),Integer)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.CloseCycleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded Decimal column. The getter returns the unboxed Decimal and the setter
            ''' passes a Decimal back, so the value keeps Decimal precision both ways.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RefMarketValueFC() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.RefMarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.RefMarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded String accessor. A stored empty string is returned as is, while DBNull
            ''' throws StrongTypingException; the two states stay distinct.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FG1() As String
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.FG1Column),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FG1' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.FG1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded String accessor. The setter applies no trimming or checks of its own, so any
            ''' limits on the stored text come from the column definition.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qCPCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qCPCode' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read and written the same way as qCPCode but backed by its own column, so setting
            ''' one leaves the other untouched.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CPName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CPNameColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CPName' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.CPNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer column that, unlike CloseCycle, qMasterFlag and iMultiEvtFlag, wraps its
            ''' cast. A DBNull here is therefore reported as StrongTypingException, and code that
            ''' branches on this value must decide what an absent value means before reading it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValuationMethod() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.ValuationMethodColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ValuationMethod' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.ValuationMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded Integer read, so DBNull gives InvalidCastException. The setter accepts any
            ''' Integer; the property itself enforces no particular set of flag values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qMasterFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.qMasterFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same unguarded Integer pattern as qMasterFlag, backed by its own column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iMultiEvtFlag() As Integer
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.iMultiEvtFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.iMultiEvtFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded Double column. Double carries binary floating-point rounding: 0.1 stored
            ''' here is not exactly one tenth, unlike the same value in a Decimal column such as
            ''' RefMarketValueFC.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fPriceMultiple() As Double
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.fPriceMultipleColumn),Double)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.fPriceMultipleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded Double. A NaN or infinity held in the column comes back unchanged, because
            ''' unboxing a Double through CType does no range check.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fRefPrice() As Double
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.fRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.fRefPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded Short column. The setter takes a Short, so a caller holding a wider number
            ''' must narrow it first; narrowing 40000, for example, throws OverflowException under
            ''' VB's default checked conversions.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iDelta() As Short
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.iDeltaColumn),Short)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.iDeltaColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column with no Try. CType of DBNull to String throws InvalidCastException
            ''' here, so unlike CshTypeDesc the caller sees that exception directly.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaHedgeTagKey() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.vaHedgeTagKeyColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.vaHedgeTagKeyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same unguarded String pattern as vaHedgeTagKey, backed by its own column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.qBankAccNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded Decimal accessor. The property applies no rounding, so the row holds
            ''' exactly the Decimal that was assigned.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TestValue() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.TestValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.TestValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded String accessor. qIssuerCode and qIssuerGrpCode are independent columns, and
            ''' nothing in these properties keeps them consistent with each other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIssuerCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qIssuerCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qIssuerCode' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.qIssuerCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded String read. A DBNull value is reported through a StrongTypingException
            ''' whose message names qIssuerGrpCode.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIssuerGrpCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qIssuerGrpCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qIssuerGrpCode' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.qIssuerGrpCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded String accessor. The property does no format check on the code it stores or
            ''' returns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ISINCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.ISINCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ISINCode' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.ISINCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Among the Decimal properties in this file, only this getter is guarded. A DBNull
            ''' here raises StrongTypingException, while RefMarketValueFC, TestValue and the other
            ''' Decimal columns raise the bare InvalidCastException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnGnL() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexPositionMstHst.UnGnLColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UnGnL' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.UnGnLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded Double; reads follow the same binary floating-point rules as
            ''' fPriceMultiple.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortYTM() As Double
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.AmortYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.AmortYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal amount followed by two String columns, DrAccIntFx and CrAccIntFx. Each of
            ''' the three is read and written on its own, so setting the amount does not change
            ''' either string.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccIntFx() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.AccIntFxColumn),Decimal)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.AccIntFxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded String, so a DBNull value surfaces as InvalidCastException from the cast.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DrAccIntFx() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DrAccIntFxColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.DrAccIntFxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Counterpart string to DrAccIntFx, stored in its own column; assigning one does not
            ''' touch the other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CrAccIntFx() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CrAccIntFxColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.CrAccIntFxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same amount-plus-two-strings layout as AccIntFx, over the AmortAccreFX columns. The
            ''' three values are stored separately in the row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortAccreFX() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.AmortAccreFXColumn),Decimal)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.AmortAccreFXColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DrAmortAccreFX() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DrAmortAccreFXColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.DrAmortAccreFXColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CrAmortAccreFX() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CrAmortAccreFXColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.CrAmortAccreFXColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Third amount-and-two-strings group. Reading any of the three while its column holds
            ''' DBNull throws InvalidCastException from the cast.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WTHTax() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.WTHTaxColumn),Decimal)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.WTHTaxColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DrWTHTax() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DrWTHTaxColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.DrWTHTaxColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CrWTHTax() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CrWTHTaxColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.CrWTHTaxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded Decimal held apart from AmortAccreFX. Neither value is derived from the
            ''' other by this class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortAccreationSC() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.AmortAccreationSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.AmortAccreationSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unguarded Decimal kept in its own column apart from AccIntFx. Nothing here computes
            ''' one from the other, so callers must set each explicitly.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterestSC() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.AccruedInterestSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionMstHst.AccruedInterestSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DataRow.IsNull returns True only for DBNull, so an empty string or a zero stored in
            ''' the column reports False.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockNameNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexPositionMstHst.StockNameColumn)
            End Function
            
            ''' <summary>
            ''' System.Convert.DBNull is the same object as DBNull.Value. Storing it marks the
            ''' column absent, after which IsStockNameNull returns True.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockNameNull()
                Me(Me.tablev_LorvoVexPositionMstHst.StockNameColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for the FundName column, following the same DBNull-only rule as
            ''' IsStockNameNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundNameNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexPositionMstHst.FundNameColumn)
            End Function
            
            ''' <summary>
            ''' If the column's AllowDBNull is False, the DataRow rejects this assignment outside an
            ''' edit with NoNullAllowedException; inside BeginEdit the check is deferred to EndEdit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundNameNull()
                Me(Me.tablev_LorvoVexPositionMstHst.FundNameColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only while the KLSESectorName column holds DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsKLSESectorNameNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexPositionMstHst.KLSESectorNameColumn)
            End Function
            
            ''' <summary>
            ''' Clears KLSESectorName to DBNull. The row's RowState changes exactly as it would for
            ''' any other assignment.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetKLSESectorNameNull()
                Me(Me.tablev_LorvoVexPositionMstHst.KLSESectorNameColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for PlaceFlag. A stored zero or empty value still reports False here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPlaceFlagNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexPositionMstHst.PlaceFlagColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPlaceFlagNull()
                Me(Me.tablev_LorvoVexPositionMstHst.PlaceFlagColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only while StockCurrency holds DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockCurrencyNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexPositionMstHst.StockCurrencyColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockCurrencyNull()
                Me(Me.tablev_LorvoVexPositionMstHst.StockCurrencyColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for qAssetClass, read through the row's default version like the property
            ''' getters.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqAssetClassNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexPositionMstHst.qAssetClassColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAssetClassNull()
                Me(Me.tablev_LorvoVexPositionMstHst.qAssetClassColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only while SpecialValuation holds DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSpecialValuationNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexPositionMstHst.SpecialValuationColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSpecialValuationNull()
                Me(Me.tablev_LorvoVexPositionMstHst.SpecialValuationColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for UTFlag. Only DBNull reports True.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUTFlagNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexPositionMstHst.UTFlagColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUTFlagNull()
                Me(Me.tablev_LorvoVexPositionMstHst.UTFlagColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for Description. An empty string is a stored value and reports False.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDescriptionNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexPositionMstHst.DescriptionColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDescriptionNull()
                Me(Me.tablev_LorvoVexPositionMstHst.DescriptionColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only while qManagerCode holds DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqManagerCodeNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexPositionMstHst.qManagerCodeColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqManagerCodeNull()
                Me(Me.tablev_LorvoVexPositionMstHst.qManagerCodeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for IssuedSize. A stored zero reports False, so absent and zero stay
            ''' distinguishable.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsIssuedSizeNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexPositionMstHst.IssuedSizeColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetIssuedSizeNull()
                Me(Me.tablev_LorvoVexPositionMstHst.IssuedSizeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Pairs with the guarded CshTypeDesc getter. When this returns True, reading
            ''' CshTypeDesc throws StrongTypingException, so the check has to come first.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCshTypeDescNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexPositionMstHst.CshTypeDescColumn)
            End Function
            
            ''' <summary>
            ''' Clears CshTypeDesc. Assigning a string through the property afterwards restores a
            ''' value, and both routes update the row's stored value and RowState the same way.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCshTypeDescNull()
                Me(Me.tablev_LorvoVexPositionMstHst.CshTypeDescColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Lets callers tell an absent Inactive value from a stored 0. The Short getter alone
            ''' cannot do this, because it throws instead of returning a default.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsInactiveNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexPositionMstHst.InactiveColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetInactiveNull()
                Me(Me.tablev_LorvoVexPositionMstHst.InactiveColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for qCountryID. Call it before the guarded qCountryID getter, which throws
            ''' StrongTypingException on DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCountryIDNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexPositionMstHst.qCountryIDColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in qCountryID. From then on IsqCountryIDNull returns True and the
            ''' qCountryID getter throws until a new string is assigned.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqCountryIDNull()
                Me(Me.tablev_LorvoVexPositionMstHst.qCountryIDColumn) = System.Convert.DBNull
            End Sub
            
        End Class
        
    End Class
    
End Namespace
