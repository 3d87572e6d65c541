' Gives typed access to the cells of one data row in a DataSet subclass. Each property reads its
' column through the row's table reference, casts the boxed cell to Integer or String, and its
' setter writes the value back into the same cell. A read of a DBNull cell fails inside the cast
' and is rethrown as StrongTypingException, so callers must test for null before reading any
' column that can be empty. The Is…Null functions and Set…Null subs test and clear further columns
' without a cast, and DataRow rejects a column that belongs to a different table. Option Strict
' Off lets each CType use Visual Basic's runtime conversion rules.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_UtilityService
Partial Public Class DsProGenFo
    Inherits System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SELDALIX_MstClient2Row
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Reserve is read as Integer. A caller that needs to tell an empty cell from a stored
        ''' value must catch StrongTypingException, or first test the row with DataRow.IsNull on
        ''' this column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Reserve() As Integer
            Get
                ' Only InvalidCastException is caught. Any other failure from the indexer reaches
                ' the caller unchanged, such as reading a row that has been deleted.
                Try 
                    ' Worked case: a cell holding a boxed 7 converts to 7. A DBNull cell makes the
                    ' conversion throw InvalidCastException, and the Catch below turns it into the
                    ' typed error.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.ReserveColumn),Integer)
                Catch e As System.InvalidCastException
                    ' The original cast exception is passed as InnerException, so the details of
                    ' the failed conversion stay available to whoever catches the typed error.
                    Throw New System.Data.StrongTypingException("The value for column 'Reserve' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                ' The write goes through DataRow's normal path. The table's ColumnChanging and
                ' ColumnChanged events fire, the column's type and constraints are applied, and an
                ' attached row that was Unchanged becomes Modified.
                Me(Me.tableSELDALIX_MstClient2.ReserveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ReserveDate is typed String, so the row holds the date as text. Nothing here parses or
        ''' checks its format, and any ordering done on it by callers is a string ordering.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReserveDate() As String
            Get
                ' A String property has no empty-string fallback. A DBNull cell throws here rather
                ' than returning "" or Nothing.
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.ReserveDateColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ReserveDate' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter hands the given value to the indexer as it is. To empty the column,
                ' callers must write Convert.DBNull through the indexer, the way the Set…Null subs
                ' below do for their columns.
                Me(Me.tableSELDALIX_MstClient2.ReserveDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SI is read with the same pattern as Reserve but against its own column object, so
        ''' writing one never touches the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SI() As Integer
            Get
                Try 
                    ' With Option Strict Off, CType from Object applies Visual Basic numeric
                    ' conversion, so a boxed value of another numeric type is converted rather
                    ' than rejected. A value outside the Integer range raises OverflowException,
                    ' which this Catch does not intercept.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.SIColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'SI' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.SIColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The indexer reads the row's default version. Between BeginEdit and EndEdit, that means
        ''' this getter returns the proposed value rather than the last accepted one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSIndClnt() As Integer
            Get
                Try 
                    ' The cell is read afresh on every call and nothing is cached, so a change
                    ' made through the indexer or another reference to the row shows up at once.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSIndClntColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'CRSIndClnt' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                ' Because the parameter is Integer, this setter cannot store an empty value.
                ' Clearing the column needs a direct DBNull write through the indexer.
                Me(Me.tableSELDALIX_MstClient2.CRSIndClntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CRSIndFrTaxResident is an Integer column like CRSIndClnt, with the same failure on
        ''' DBNull and the same lack of a null-capable setter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSIndFrTaxResident() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSIndFrTaxResidentColumn),Integer)
                Catch e As System.InvalidCastException
                    ' The message is split over two lines only because the column name is long. It
                    ' is built and thrown exactly as in the other getters.
                    Throw New System.Data.StrongTypingException("The value for column 'CRSIndFrTaxResident' in table 'SELDALIX_MstClient2' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSIndFrTaxResidentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CRSIndCountry returns the stored text exactly, with no trimming or case change. Any
        ''' normalisation must happen before the value is written or after it is read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSIndCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSIndCountryColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'CRSIndCountry' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSIndCountryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CRSIndTIN is another String column. Its getter and setter touch only its own cell, so
        ''' changing it never alters the CRSIndCountry value beside it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSIndTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSIndTINColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'CRSIndTIN' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSIndTINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CRSCpFrTaxResident parallels CRSIndFrTaxResident but reads a separate column. Code that
        ''' sets one of these columns must set the other itself if both are meant to agree, because
        ''' nothing here links them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSCpFrTaxResident() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSCpFrTaxResidentColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'CRSCpFrTaxResident' in table 'SELDALIX_MstClient2' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSCpFrTaxResidentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CRSCpCountry and CRSCpTIN form a String pair that mirrors CRSIndCountry and CRSIndTIN,
        ''' each reading its own column object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSCpCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSCpCountryColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'CRSCpCountry' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSCpCountryColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSCpTIN() As String
            Get
                Try 
                    ' If this cell holds DBNull, the getter throws even when CRSCpCountry on the
                    ' same row holds a value, because each column is checked independently.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSCpTINColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'CRSCpTIN' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSCpTINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CRSMFIGIIN, CRSFFIGIIN, CRSRFIGIIN and CRSCFIGIIN are four parallel String columns. Each
        ''' goes through its own column object, so copying one property's code for a new column
        ''' requires changing both the column reference and the name in the message.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSMFIGIIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSMFIGIINColumn),String)
                Catch e As System.InvalidCastException
                    ' The column name inside this message is a literal, so it stays correct only
                    ' while it matches the property and column it sits beside.
                    Throw New System.Data.StrongTypingException("The value for column 'CRSMFIGIIN' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSMFIGIINColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSFFIGIIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSFFIGIINColumn),String)
                Catch e As System.InvalidCastException
                    ' A StrongTypingException from this getter means only that this one cell was
                    ' DBNull. The other GIIN-named columns on the row may still hold values.
                    Throw New System.Data.StrongTypingException("The value for column 'CRSFFIGIIN' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSFFIGIINColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSRFIGIIN() As String
            Get
                Try 
                    ' The cast to String succeeds for any stored string, including an empty one.
                    ' Only DBNull reaches the Catch.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSRFIGIINColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'CRSRFIGIIN' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSRFIGIINColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSCFIGIIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSCFIGIINColumn),String)
                Catch e As System.InvalidCastException
                    ' Like the other String getters here, this one throws for an empty cell
                    ' instead of returning a default value.
                    Throw New System.Data.StrongTypingException("The value for column 'CRSCFIGIIN' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSCFIGIINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CRSExBO is an Integer column. Reading it on a row whose cell was never filled throws
        ''' StrongTypingException, so a freshly created row must be populated, or tested first,
        ''' before this getter is used.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSExBO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSExBOColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'CRSExBO' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSExBOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CRSSignedDate is stored as text in the same way as ReserveDate. Two rows holding
        ''' different spellings of the same date compare as unequal strings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSSignedDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSSignedDateColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'CRSSignedDate' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSSignedDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CRSReason and CRSReasonRemark are separate String columns. Setting one leaves the other
        ''' unchanged, so either may be DBNull while the other holds text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSReasonColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'CRSReason' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSReasonColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSReasonRemark() As String
            Get
                Try 
                    ' The remark is returned in full as stored. No length limit is applied here
                    ' beyond whatever MaxLength the column itself enforces when a value is
                    ' written.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSReasonRemarkColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'CRSReasonRemark' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSReasonRemarkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CRSRptAcct follows the Integer pattern. Its setter triggers the same column-change
        ''' events as every other setter, so handlers on the table see each write made through these
        ''' properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSRptAcct() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSRptAcctColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'CRSRptAcct' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSRptAcctColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PEP is an Integer column read through the same unboxing cast. A DBNull cell surfaces as
        ''' StrongTypingException with this column's name in the message.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PEP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.PEPColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'PEP' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.PEPColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property names source_of_funds and source_of_funds_remarks keep the underscores of
        ''' the column references they read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property source_of_funds() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.source_of_fundsColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'source_of_funds' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing here does not change source_of_funds_remarks. Any rule tying the remark
                ' to this value has to be enforced by the caller.
                Me(Me.tableSELDALIX_MstClient2.source_of_fundsColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property source_of_funds_remarks() As String
            Get
                Try 
                    ' Reading the remarks column throws independently of source_of_funds, so both
                    ' cells need their own null check when either may be empty.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.source_of_funds_remarksColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'source_of_funds_remarks' in table 'SELDALIX_MstClient2' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.source_of_funds_remarksColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RiskProfile holds free text as far as this code is concerned. No set of allowed values
        ''' is checked on read or write.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RiskProfile() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.RiskProfileColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'RiskProfile' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.RiskProfileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IncProvRel is another String column with the standard throw-on-DBNull getter and
        ''' pass-through setter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncProvRel() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.IncProvRelColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'IncProvRel' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.IncProvRelColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EPFSS uses the Integer pattern. The unboxing cast inside the Try is the only conversion
        ''' step, and out-of-range numeric values escape as OverflowException rather than
        ''' StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPFSS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.EPFSSColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'EPFSS' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.EPFSSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SI_asset_dec is a separate Integer column from SI. Reading or writing one has no effect
        ''' on the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SI_asset_dec() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.SI_asset_decColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'SI_asset_dec' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.SI_asset_decColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OP_ip is kept as plain text. The setter stores whatever string it is given, with no
        ''' format check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OP_ip() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.OP_ipColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'OP_ip' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.OP_ipColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscodeNull() As Boolean
            ' The code column is tested with DataRow.IsNull, which returns True for DBNull without
            ' any cast. This check never throws StrongTypingException and can be called before
            ' reading a value.
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.codeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcodeNull()
            ' Convert.DBNull is DBNull.Value. If the column disallows nulls, DataRow raises
            ' NoNullAllowedException, and when an edit is open that check is deferred to EndEdit.
            Me(Me.tableSELDALIX_MstClient2.codeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAnnualIncmNull() As Boolean
            ' Worked case: after SetAnnualIncmNull runs, this returns True until a non-null value
            ' is written to the column again.
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.AnnualIncmColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAnnualIncmNull()
            ' Clearing a cell counts as a change like any other write. An attached Unchanged row
            ' becomes Modified, and the table's column-change events fire.
            Me(Me.tableSELDALIX_MstClient2.AnnualIncmColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOthIncmDesNull() As Boolean
            ' The test reads the row's default version, so during an open edit it reports on the
            ' proposed value.
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.OthIncmDesColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOthIncmDesNull()
            ' Calling this on a cell that is already DBNull still performs the write and raises
            ' the column-change events.
            Me(Me.tableSELDALIX_MstClient2.OthIncmDesColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOthIncmAmtNull() As Boolean
            ' Callers can use this to guard any typed read of the OthIncmAmt column, because the
            ' test itself never converts the cell.
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.OthIncmAmtColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOthIncmAmtNull()
            ' OthIncmAmt is cleared on its own. Its neighbour OthIncmDes keeps its value unless
            ' SetOthIncmDesNull is also called.
            Me(Me.tableSELDALIX_MstClient2.OthIncmAmtColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsConstitutionalNull() As Boolean
            ' The test returns False for any stored value, including an empty string or zero. Only
            ' DBNull counts as null.
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.ConstitutionalColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetConstitutionalNull()
            ' Writing DBNull replaces the stored value in the current version, while the original
            ' version stays available until AcceptChanges.
            Me(Me.tableSELDALIX_MstClient2.ConstitutionalColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDateIncorpNull() As Boolean
            ' DateIncorp is tested through the same table reference as the typed getters, so it
            ' checks exactly the cell they would read.
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.DateIncorpColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDateIncorpNull()
            ' The write uses the same indexer path as the typed setters, so any column constraints
            ' apply to DBNull here just as they apply to typed values there.
            Me(Me.tableSELDALIX_MstClient2.DateIncorpColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPlaceIncorpNull() As Boolean
            ' The function is a plain wrapper around DataRow.IsNull that passes in the PlaceIncorp
            ' column object.
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.PlaceIncorpColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPlaceIncorpNull()
            ' After this write, the row reports the column as null through IsPlaceIncorpNull and
            ' through DataRow.IsNull alike.
            Me(Me.tableSELDALIX_MstClient2.PlaceIncorpColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBizNatureNull() As Boolean
            ' For a deleted row, DataRow.IsNull on the default version raises
            ' DeletedRowInaccessibleException, which this function does not catch.
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.BizNatureColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBizNatureNull()
            ' BizNature is cleared with the same DBNull assignment used by every Set…Null sub
            ' here, so they all behave the same on non-nullable columns.
            Me(Me.tableSELDALIX_MstClient2.BizNatureColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAuthCapNull() As Boolean
            ' The AuthCap and PaidupCap tests are independent, so a row may report one as null and
            ' the other as filled.
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.AuthCapColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAuthCapNull()
            ' The write fails with NoNullAllowedException on a non-nullable column. Otherwise the
            ' cell holds DBNull until a new value is written.
            Me(Me.tableSELDALIX_MstClient2.AuthCapColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPaidupCapNull() As Boolean
            ' The test returns True only for DBNull. A stored zero returns False.
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.PaidupCapColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPaidupCapNull()
            ' Clearing PaidupCap leaves AuthCap and RetainEarn unchanged, because each sub writes
            ' only its own column.
            Me(Me.tableSELDALIX_MstClient2.PaidupCapColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRetainEarnNull() As Boolean
            ' As with the other tests, this reads the cell without conversion, so it is the way to
            ' check RetainEarn before any typed read of that column.
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.RetainEarnColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRetainEarnNull()
            ' This is the last clearing sub. Like the others, it marks an attached row as changed,
            ' so the cleared value is part of that row's pending changes until AcceptChanges or
            ' RejectChanges.
            Me(Me.tableSELDALIX_MstClient2.RetainEarnColumn) = System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
