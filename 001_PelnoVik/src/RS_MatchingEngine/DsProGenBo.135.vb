' Option Strict Off lets CType on the Object values read from a row use the Visual Basic runtime
' conversions. Row classes of a typed DataSet each hold their typed table, cast once from Me.Table
' in the constructor, and reach columns through that table's column objects. Getters convert the
' stored Object to String or Decimal; most turn the InvalidCastException raised by DBNull into a
' StrongTypingException that names the column and table. Each IsXNull and SetXNull pair tests for
' or stores a database null, so a caller reading a nullable column checks IsXNull before using the
' getter. The constructors are Friend and take a DataRowBuilder, which the owning DataTable
' supplies when it creates a row.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MatchingEngine

    Partial Public Class DsProGenBo
        Inherits DataSet

        Partial Public Class sp_SELDALIXGenerateTrnClientHoldingEODRow
            Inherits DataRow

            ''' <summary>
            ''' Stores System.Convert.DBNull, the same singleton as DBNull.Value, through the row's
            ''' default indexer. The write therefore takes the normal DataRow path: column change
            ''' events fire, a row in edit mode gets a proposed value, and the row state changes. If
            ''' the column disallows nulls or is read-only, the DataRow setter throws instead of
            ''' storing anything.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetbranchNull()
                ' The indexer is given the column object held by the typed table, not a column
                ' name. No name lookup runs on each call, and a changed column name only has to
                ' match in the table's column property.
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.branchColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Returns the result of DataRow.IsNull for the column object, which looks at the row's
            ''' default version (the proposed value while an edit is open). A zero, blank or
            ''' whitespace value is not null; only a stored DBNull gives True.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsBFESubCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.BFESubCodeColumn)
            End Function

            ''' <summary>
            ''' For example, a row whose BFESubCode holds a value reports False from
            ''' IsBFESubCodeNull; after this call it reports True until a new value is assigned
            ''' through the indexer.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetBFESubCodeNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.BFESubCodeColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' On a row that has been deleted, DataRow.IsNull cannot read the default version and
            ''' throws, so callers that walk a table's Rows after deletions should skip rows in the
            ''' Deleted state first.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function Isdividend_instructionNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.dividend_instructionColumn)
            End Function

            ''' <summary>
            ''' Clears dividend_instruction by storing DBNull instead of removing the value, so the
            ''' column stays present in the row and an adapter update would send a database null for
            ''' it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub Setdividend_instructionNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.dividend_instructionColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Tests only payment_mode_code. Each nullable column has its own pair of methods, and
            ''' a row can have some columns null and others set in any mix.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function Ispayment_mode_codeNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.payment_mode_codeColumn)
            End Function

            ''' <summary>
            ''' Like the other SetXNull methods, this calls no IsXNull check first; storing DBNull
            ''' over a value that is already DBNull is allowed and simply repeats the write.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub Setpayment_mode_codeNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.payment_mode_codeColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Lets callers branch on a missing portfolio_code before converting the value.
            ''' Converting DBNull to a typed value raises an InvalidCastException from the runtime
            ''' conversion.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function Isportfolio_codeNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.portfolio_codeColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub Setportfolio_codeNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.portfolio_codeColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Reports True for fund_sub_acc only when the stored value is DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function Isfund_sub_accNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.fund_sub_accColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub Setfund_sub_accNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.fund_sub_accColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' unit and entitled_unit each have their own pair of methods. Clearing one does not
            ''' affect the other, so a row can carry a null unit next to a set entitled_unit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsunitNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.unitColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetunitNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.unitColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function Isentitled_unitNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.entitled_unitColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub Setentitled_unitNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.entitled_unitColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' average_nav and m_average_nav are checked one at a time. A caller that needs both
            ''' must call both methods, because a True from one says nothing about the other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function Isaverage_navNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.average_navColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub Setaverage_navNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.average_navColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function Ism_average_navNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.m_average_navColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub Setm_average_navNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.m_average_navColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' total_inv_unit and total_inv_amount work the same way: each pair reads or writes
            ''' only its own column through the cached table's column object.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function Istotal_inv_unitNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.total_inv_unitColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub Settotal_inv_unitNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.total_inv_unitColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function Istotal_inv_amountNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.total_inv_amountColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub Settotal_inv_amountNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.total_inv_amountColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function Ism_total_inv_amountNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.m_total_inv_amountColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub Setm_total_inv_amountNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.m_total_inv_amountColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' The created_by, created_at and created_ip pairs handle these three columns one at a
            ''' time. Clearing one leaves the others as they were.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function Iscreated_byNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.created_byColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub Setcreated_byNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.created_byColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function Iscreated_atNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.created_atColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub Setcreated_atNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.created_atColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Like every IsXNull here, this reads the value through the column object, so it works
            ''' on a row that has not yet been added to its table as well as on an attached one.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function Iscreated_ipNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.created_ipColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub Setcreated_ipNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.created_ipColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' The updated_by, updated_at and updated_ip pairs mirror the created_ pairs. Each
            ''' method touches one column and leaves the others unchanged.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function Isupdated_byNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.updated_byColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub Setupdated_byNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.updated_byColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function Isupdated_atNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.updated_atColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub Setupdated_atNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.updated_atColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function Isupdated_ipNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.updated_ipColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub Setupdated_ipNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.updated_ipColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' parcel_id is the last nullable column with a pair in this class. After
            ''' Setparcel_idNull, Isparcel_idNull reports True until a value is assigned.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function Isparcel_idNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.parcel_idColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
            GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub Setparcel_idNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientHoldingEOD.parcel_idColumn) = System.Convert.DBNull
            End Sub
        End Class

        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow
            Inherits DataRow

            ''' <summary>
            ''' Typed table that owns this row. It is set once in the constructor and never
            ''' reassigned, and every column access in the class goes through its column properties.
            ''' </summary>
            Private tablesp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateDataTable

            ''' <summary>
            ''' Runs when the owning table builds a row. MyBase.New must come first because Me.Table
            ''' is only available once the base DataRow has been set up from the builder.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Casts the owning table to its typed class so later members can reach its column
                ' properties without casting again. If the builder belonged to a table of another
                ' type, CType would throw InvalidCastException here and no row would be built.
                Me.tablesp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDate = CType(Me.Table, sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateDataTable)
            End Sub

        End Class

        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class FENNODEX_AIMS_NAVRow
            Inherits DataRow

            ''' <summary>
            ''' Cached typed table for this row. The constructor fills it, and the column-based
            ''' members below read or write through its column properties.
            ''' </summary>
            Private tableFENNODEX_AIMS_NAV As FENNODEX_AIMS_NAVDataTable

            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Casts Me.Table once to the typed FENNODEX_AIMS_NAV table. Each property and
                ' IsXNull/SetXNull method then reads its column from this field.
                Me.tableFENNODEX_AIMS_NAV = CType(Me.Table, FENNODEX_AIMS_NAVDataTable)
            End Sub

            ''' <summary>
            ''' Reads qFundCode as a String through the runtime conversion from Object. A stored
            ''' DBNull is reported as a StrongTypingException instead of being returned as Nothing
            ''' or an empty string, so call IsqFundCodeNull first when the value may be missing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qFundCode() As String
                Get
                    Try
                        Return CType(Me(Me.tableFENNODEX_AIMS_NAV.qFundCodeColumn), String)
                    Catch e As InvalidCastException
                        ' Wraps the InvalidCastException as the inner exception, so the original
                        ' conversion failure stays available to whoever catches the
                        ' StrongTypingException.
                        Throw New StrongTypingException("The value for column 'qFundCode' in table 'FENNODEX_AIMS_NAV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    ' Writes the given String through the indexer. To store a database null, use
                    ' SetqFundCodeNull instead.
                    Me(Me.tableFENNODEX_AIMS_NAV.qFundCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Unlike the String properties around it, the NAV getter has no Try block. A DBNull in
            ''' NAV therefore reaches the caller as the raw InvalidCastException, not as a
            ''' StrongTypingException. This class also has no IsNAVNull or SetNAVNull, so a null
            ''' check for this column has to go through the base IsNull with the table's NAVColumn.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property NAV() As Decimal
                Get
                    ' With Option Strict Off, CType from Object to Decimal goes through the Visual
                    ' Basic runtime conversion. A stored 12.5D comes back as 12.5, and a stored
                    ' DBNull throws InvalidCastException.
                    Return CType(Me(Me.tableFENNODEX_AIMS_NAV.NAVColumn), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tableFENNODEX_AIMS_NAV.NAVColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Reads FundCurrency as a String and applies the same DBNull handling as qFundCode: an
            ''' InvalidCastException from the conversion is rethrown as a StrongTypingException that
            ''' names this column and table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property FundCurrency() As String
                Get
                    Try
                        Return CType(Me(Me.tableFENNODEX_AIMS_NAV.FundCurrencyColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FundCurrency' in table 'FENNODEX_AIMS_NAV' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableFENNODEX_AIMS_NAV.FundCurrencyColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Use this test before reading qFundCode, since that getter throws on DBNull and has
            ''' no default value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsqFundCodeNull() As Boolean
                Return Me.IsNull(Me.tableFENNODEX_AIMS_NAV.qFundCodeColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetqFundCodeNull()
                Me(Me.tableFENNODEX_AIMS_NAV.qFundCodeColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' For example, a row whose FundCurrency is DBNull returns True here. Reading
            ''' FundCurrency on that same row would raise a StrongTypingException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsFundCurrencyNull() As Boolean
                Return Me.IsNull(Me.tableFENNODEX_AIMS_NAV.FundCurrencyColumn)
            End Function

            ''' <summary>
            ''' After this call the FundCurrency getter throws until a String is assigned again.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetFundCurrencyNull()
                Me(Me.tableFENNODEX_AIMS_NAV.FundCurrencyColumn) = System.Convert.DBNull
            End Sub
        End Class

        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class FENNODEX_AIMS_TSCFRow
            Inherits DataRow

            ''' <summary>
            ''' Cached typed table for this row. It is assigned only in the constructor, and the
            ''' column members below read and write through it.
            ''' </summary>
            Private tableFENNODEX_AIMS_TSCF As FENNODEX_AIMS_TSCFDataTable

            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Casts Me.Table once to the typed FENNODEX_AIMS_TSCF table, and the cast fails
                ' with InvalidCastException if the row belongs to a table of another type. The six
                ' column members then use this field rather than resolving the column each time.
                Me.tableFENNODEX_AIMS_TSCF = CType(Me.Table, FENNODEX_AIMS_TSCFDataTable)
            End Sub

            ''' <summary>
            ''' FieldID, SecurityIdType, SecurityID and AccountName are all String columns read the
            ''' same way. Each getter turns a DBNull conversion failure into a StrongTypingException
            ''' that names its own column and this table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property FieldID() As String
                Get
                    Try
                        Return CType(Me(Me.tableFENNODEX_AIMS_TSCF.FieldIDColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FieldID' in table 'FENNODEX_AIMS_TSCF' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableFENNODEX_AIMS_TSCF.FieldIDColumn) = value
                End Set
            End Property

            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property SecurityIdType() As String
                Get
                    Try
                        Return CType(Me(Me.tableFENNODEX_AIMS_TSCF.SecurityIdTypeColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SecurityIdType' in table 'FENNODEX_AIMS_TSCF' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableFENNODEX_AIMS_TSCF.SecurityIdTypeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Reads SecurityID as a String. A DBNull in the column surfaces as the
            ''' StrongTypingException built in the Catch block.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property SecurityID() As String
                Get
                    Try
                        Return CType(Me(Me.tableFENNODEX_AIMS_TSCF.SecurityIDColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SecurityID' in table 'FENNODEX_AIMS_TSCF' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableFENNODEX_AIMS_TSCF.SecurityIDColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Reads AccountName as a String. If the row may lack an account name, check
            ''' IsAccountNameNull first, because the getter throws on DBNull rather than returning a
            ''' default.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property AccountName() As String
                Get
                    Try
                        Return CType(Me(Me.tableFENNODEX_AIMS_TSCF.AccountNameColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AccountName' in table 'FENNODEX_AIMS_TSCF' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableFENNODEX_AIMS_TSCF.AccountNameColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' NumericValue is read as a Decimal, and unlike NAV in the row class above, its getter
            ''' catches the InvalidCastException from a DBNull. For example, a stored 100D returns
            ''' 100, while a DBNull raises a StrongTypingException that names NumericValue.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property NumericValue() As Decimal
                Get
                    Try
                        Return CType(Me(Me.tableFENNODEX_AIMS_TSCF.NumericValueColumn), Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NumericValue' in table 'FENNODEX_AIMS_TSCF' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tableFENNODEX_AIMS_TSCF.NumericValueColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' CharValue is typed Decimal in both its getter and its setter. A value that the
            ''' runtime conversion cannot turn into a Decimal raises an InvalidCastException, which
            ''' is reported through the same StrongTypingException message that assumes the column
            ''' is DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property CharValue() As Decimal
                Get
                    Try
                        Return CType(Me(Me.tableFENNODEX_AIMS_TSCF.CharValueColumn), Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CharValue' in table 'FENNODEX_AIMS_TSCF' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tableFENNODEX_AIMS_TSCF.CharValueColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Returns True only when FieldID holds DBNull. In this class, each IsXNull checks one
            ''' of the six column members and does not read the value through the typed getter.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsFieldIDNull() As Boolean
                Return Me.IsNull(Me.tableFENNODEX_AIMS_TSCF.FieldIDColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetFieldIDNull()
                Me(Me.tableFENNODEX_AIMS_TSCF.FieldIDColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsSecurityIdTypeNull() As Boolean
                Return Me.IsNull(Me.tableFENNODEX_AIMS_TSCF.SecurityIdTypeColumn)
            End Function

            ''' <summary>
            ''' Stores DBNull in SecurityIdType through the indexer, so the usual DataRow events and
            ''' row-state changes follow. After this call, reading SecurityIdType throws until a
            ''' String is assigned.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetSecurityIdTypeNull()
                Me(Me.tableFENNODEX_AIMS_TSCF.SecurityIdTypeColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsSecurityIDNull() As Boolean
                Return Me.IsNull(Me.tableFENNODEX_AIMS_TSCF.SecurityIDColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetSecurityIDNull()
                Me(Me.tableFENNODEX_AIMS_TSCF.SecurityIDColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsAccountNameNull() As Boolean
                Return Me.IsNull(Me.tableFENNODEX_AIMS_TSCF.AccountNameColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetAccountNameNull()
                Me(Me.tableFENNODEX_AIMS_TSCF.AccountNameColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Checking this first lets a caller avoid the exception-based path of the NumericValue
            ''' getter when the column is empty.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsNumericValueNull() As Boolean
                Return Me.IsNull(Me.tableFENNODEX_AIMS_TSCF.NumericValueColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetNumericValueNull()
                Me(Me.tableFENNODEX_AIMS_TSCF.NumericValueColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Tests CharValue for DBNull. A stored Decimal zero counts as not null, so zero and
            ''' missing are told apart only through this method.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsCharValueNull() As Boolean
                Return Me.IsNull(Me.tableFENNODEX_AIMS_TSCF.CharValueColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetCharValueNull()
                Me(Me.tableFENNODEX_AIMS_TSCF.CharValueColumn) = System.Convert.DBNull
            End Sub
        End Class

        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class SELDALIX_GetWrapFeeJournalEntriesRow
            Inherits DataRow

            ''' <summary>
            ''' Typed table that owns this row. It is set once by the constructor and used for all
            ''' column access on rows of this class.
            ''' </summary>
            Private tableSELDALIX_GetWrapFeeJournalEntries As SELDALIX_GetWrapFeeJournalEntriesDataTable

            ''' <summary>
            ''' Builds the row through its owning table's DataRowBuilder. It then casts Me.Table to
            ''' the typed table class and caches it, and an InvalidCastException here means the
            ''' builder came from a table of another type.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableSELDALIX_GetWrapFeeJournalEntries = CType(Me.Table, SELDALIX_GetWrapFeeJournalEntriesDataTable)
            End Sub

        End Class
    End Class

End Namespace
