' Gives the SELDALIX_MstClient2 row of the DsProGenFo dataset typed read and write access to its
' client columns, plus paired DBNull tests and DBNull setters for other columns of the same row.
' Each member reaches its value through the DataRow indexer, keyed by a DataColumn object taken
' from the row's tableSELDALIX_MstClient2 reference rather than by a column-name string. Getters
' convert the stored Object to String or Integer. A failed conversion, which is what a DBNull
' value causes, is rethrown as a StrongTypingException. Setters hand the value straight to the
' row, so DataRow does all type checking, constraint checking and change tracking. Callers should
' test a column for DBNull before reading its typed property, because no getter here returns a
' default for a null column.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Windows.Forms


Namespace RS_OmgeoAdapter
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class SELDALIX_MstClient2Row
        Inherits DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this accessor, so stepping into a read
        ''' lands in the caller's code. It applies the same way to every member below.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankTransferor2() As String
            Get
                Try 
                    ' The indexer returns Object. With Option Strict Off, CType here is a runtime
                    ' conversion: a stored String comes back unchanged, while DBNull.Value cannot
                    ' convert to String and raises InvalidCastException, which the Catch below
                    ' takes.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.BankTransferor2Column),String)
                Catch e As InvalidCastException
                    ' The original InvalidCastException is kept as InnerException, so the failing
                    ' conversion's stack stays available to anyone who catches the
                    ' StrongTypingException.
                    Throw New StrongTypingException("The value for column 'BankTransferor2' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the DataRow indexer, which checks the value against the column's
                ' DataType and constraints and raises the table's ColumnChanging and ColumnChanged
                ' events. On an attached Unchanged row it also moves RowState to Modified.
                Me(Me.tableSELDALIX_MstClient2.BankTransferor2Column) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankTransferor3() As String
            Get
                Try 
                    ' An empty string stored in the column reads back as an empty string without
                    ' error; only a value CType cannot turn into a String, such as DBNull, reaches
                    ' the Catch.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.BankTransferor3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BankTransferor3' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.BankTransferor3Column) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Reserve() As Integer
            Get
                Try 
                    ' Worked case: a stored boxed 5 returns 5. If the column holds DBNull.Value,
                    ' the conversion to Integer throws, so reading Reserve on a row loaded with a
                    ' NULL ends in StrongTypingException rather than returning 0.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.ReserveColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Reserve' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                ' An Integer parameter can't carry DBNull, so this setter can only store a number.
                ' Making the column null needs DBNull assigned to the column through the indexer.
                Me(Me.tableSELDALIX_MstClient2.ReserveColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReserveDate() As String
            Get
                Try 
                    ' The value is exposed as String, so nothing here parses or checks it as a
                    ' date. Text in the column comes back exactly as stored, and a non-string
                    ' value comes back as CType's string form of it.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.ReserveDateColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ReserveDate' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.ReserveDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SI() As Integer
            Get
                Try 
                    ' The number is returned raw, with no range applied. 0, 1, -7 or any other
                    ' Int32 the column holds passes through unchanged, and any meaning a value
                    ' carries is left to the callers.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.SIColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SI' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.SIColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSIndClnt() As Integer
            Get
                Try 
                    ' Follows the same Integer pattern as SI: the getter fails on DBNull and the
                    ' setter stores whatever Int32 it is given.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSIndClntColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CRSIndClnt' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSIndClntColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSIndFrTaxResident() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSIndFrTaxResidentColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CRSIndFrTaxResident' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSIndFrTaxResidentColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSIndCountry() As String
            Get
                Try 
                    ' The column name in the exception text is literal and separate from the
                    ' DataColumn used for the lookup. The two agree only while the table keeps
                    ' that column name; the access itself does not depend on the text.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSIndCountryColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CRSIndCountry' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSIndCountryColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSIndTIN() As String
            Get
                Try 
                    ' No trimming, masking or format check is applied to the value, on read or on
                    ' write.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSIndTINColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CRSIndTIN' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSIndTINColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSCpFrTaxResident() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSCpFrTaxResidentColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CRSCpFrTaxResident' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                ' If the column's DataType cannot hold the given Integer, the indexer throws
                ' ArgumentException. This setter adds no handling of its own, so that exception
                ' reaches the caller.
                Me(Me.tableSELDALIX_MstClient2.CRSCpFrTaxResidentColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSCpCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSCpCountryColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CRSCpCountry' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSCpCountryColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSCpTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSCpTINColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CRSCpTIN' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSCpTINColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSMFIGIIN() As String
            Get
                Try 
                    ' The four ...GIIN properties (CRSMFIGIIN, CRSFFIGIIN, CRSRFIGIIN, CRSCFIGIIN)
                    ' each map to their own column and share no state. Setting one leaves the
                    ' other three untouched, and each can be DBNull on its own.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSMFIGIINColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CRSMFIGIIN' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSMFIGIINColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSFFIGIIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSFFIGIINColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CRSFFIGIIN' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSFFIGIINColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSRFIGIIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSRFIGIINColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CRSRFIGIIN' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSRFIGIINColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSCFIGIIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSCFIGIINColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CRSCFIGIIN' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSCFIGIINColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSExBO() As Integer
            Get
                Try 
                    ' Reading fails only when the stored value cannot convert to Integer. With
                    ' Option Strict Off, a stored numeric string such as "1" would convert to 1
                    ' rather than throw.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSExBOColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CRSExBO' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSExBOColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSSignedDate() As String
            Get
                Try 
                    ' The date is exposed as String, with no check that a signed date is present
                    ' or well formed. A row whose column is DBNull throws here like every other
                    ' getter.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSSignedDateColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CRSSignedDate' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSSignedDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSReason() As String
            Get
                Try 
                    ' The reason and its remark are independent columns. Nothing in this class
                    ' requires a remark when a reason is set, or clears the remark when the reason
                    ' changes.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSReasonColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CRSReason' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSReasonColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSReasonRemark() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSReasonRemarkColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CRSReasonRemark' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSReasonRemarkColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRSRptAcct() As Integer
            Get
                Try 
                    ' Uses the same Integer conversion as the other flag-like columns: a non-null
                    ' value returns as stored, and DBNull becomes a StrongTypingException.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.CRSRptAcctColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CRSRptAcct' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.CRSRptAcctColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PEP() As Integer
            Get
                Try 
                    ' No range or set of allowed values is applied. Any Int32 written through the
                    ' setter is stored, as long as the column's own DataType and constraints
                    ' accept it.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.PEPColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PEP' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.PEPColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property source_of_funds() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.source_of_fundsColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'source_of_funds' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.source_of_fundsColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property source_of_funds_remarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.source_of_funds_remarksColumn),String)
                Catch e As InvalidCastException
                    ' The two string pieces are joined with & into a single message, so the text
                    ' matches the one-line form the other getters use.
                    Throw New StrongTypingException("The value for column 'source_of_funds_remarks' in table 'SELDALIX_MstClient2' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.source_of_funds_remarksColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RiskProfile() As String
            Get
                Try 
                    ' The value is exposed as free text. Nothing here maps it to a fixed set of
                    ' profiles, so every String the column accepts reads back as is.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.RiskProfileColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'RiskProfile' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.RiskProfileColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncProvRel() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.IncProvRelColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'IncProvRel' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.IncProvRelColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPFSS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClient2.EPFSSColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EPFSS' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.EPFSSColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SI_asset_dec() As Integer
            Get
                Try 
                    ' Like every Integer getter here, a NULL column cannot produce a default
                    ' value. Callers that allow NULL must check the column before reading this
                    ' property.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.SI_asset_decColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SI_asset_dec' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.SI_asset_decColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OP_ip() As String
            Get
                Try 
                    ' Stored and returned as plain text, with no address parsing or format check
                    ' in either direction.
                    Return CType(Me(Me.tableSELDALIX_MstClient2.OP_ipColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OP_ip' in table 'SELDALIX_MstClient2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClient2.OP_ipColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscodeNull() As Boolean
            ' IsNull(DataColumn) is True when the row's current value for the column is
            ' DBNull.Value. On a Deleted row the call throws DeletedRowInaccessibleException
            ' instead of answering.
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.codeColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcodeNull()
            ' System.Convert.DBNull is the DBNull.Value singleton. If the column has AllowDBNull
            ' set to False, this assignment fails with NoNullAllowedException, and like any
            ' indexer write it raises the column-change events.
            Me(Me.tableSELDALIX_MstClient2.codeColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAnnualIncmNull() As Boolean
            ' Pairs with SetAnnualIncmNull below: after that call this returns True until a
            ' non-null value is written to the column.
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.AnnualIncmColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAnnualIncmNull()
            ' This is the only way shown to empty this column; it writes DBNull rather than an
            ' empty string or zero, so IsAnnualIncmNull becomes True.
            Me(Me.tableSELDALIX_MstClient2.AnnualIncmColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOthIncmDesNull() As Boolean
            ' The test reads the current version only, so a pending Original value that was
            ' non-null does not affect the answer.
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.OthIncmDesColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOthIncmDesNull()
            ' Clearing a column on an attached Unchanged row moves it to Modified. A later table
            ' update would then send the column as NULL.
            Me(Me.tableSELDALIX_MstClient2.OthIncmDesColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOthIncmAmtNull() As Boolean
            ' Returns True only for DBNull. A stored zero or empty string counts as a value and
            ' returns False.
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.OthIncmAmtColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOthIncmAmtNull()
            ' Assigns DBNull directly, with no check of whether the column is already null.
            ' Calling it twice has the same end result as calling it once.
            Me(Me.tableSELDALIX_MstClient2.OthIncmAmtColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsConstitutionalNull() As Boolean
            ' Use this before reading the column through a typed accessor, so that a NULL column
            ' is handled without relying on a StrongTypingException.
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.ConstitutionalColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetConstitutionalNull()
            ' Goes through the same indexer path as the typed setters, so any ColumnChanging
            ' handler on the table sees DBNull as the proposed value and can reject it.
            Me(Me.tableSELDALIX_MstClient2.ConstitutionalColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDateIncorpNull() As Boolean
            ' Keys the lookup by the DataColumn object, so the answer comes from this row's own
            ' column and not from a column with a similar name elsewhere in the dataset.
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.DateIncorpColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDateIncorpNull()
            ' After this call, IsDateIncorpNull returns True; nothing here writes a default date
            ' in place of the null.
            Me(Me.tableSELDALIX_MstClient2.DateIncorpColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPlaceIncorpNull() As Boolean
            ' Checks DBNull only; a place stored as whitespace is a value, and the method returns
            ' False for it.
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.PlaceIncorpColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPlaceIncorpNull()
            ' Fails with NoNullAllowedException when the column disallows nulls, leaving the row's
            ' value unchanged.
            Me(Me.tableSELDALIX_MstClient2.PlaceIncorpColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBizNatureNull() As Boolean
            ' Works on a Detached row as well, since it only reads the row's current value through
            ' the column.
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.BizNatureColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBizNatureNull()
            ' Writing DBNull here does not touch other columns of the row, so related fields keep
            ' their values unless they are cleared separately.
            Me(Me.tableSELDALIX_MstClient2.BizNatureColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAuthCapNull() As Boolean
            ' Same test as the other Is...Null methods: True exactly when the column's current
            ' value is DBNull.Value.
            Return Me.IsNull(Me.tableSELDALIX_MstClient2.AuthCapColumn)
        End Function
        
    End Class
    
End Class
End Namespace
