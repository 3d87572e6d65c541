' Gives typed access to the cells of one row in the pLorvoVexPositionMstHstSelectMstNProdDetail
' table inside the DsProGenBo DataSet, as one part of a partial class. Each property getter reads
' its column through the DataRow indexer and casts the boxed value to the property's type. A
' DBNull cell makes that cast throw InvalidCastException, which the getter rethrows as
' StrongTypingException. Each setter writes straight back through the same indexer. The IsXxxNull
' functions and SetXxxNull subs come in pairs that test a single column for DBNull or store DBNull
' in it, so a caller can check a cell before reading it or empty a cell that a value-typed setter
' could only fill with a default.
Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads and writes the BND_Spread cell as a Double. The getter only unboxes what the
        ''' indexer returns, so the cell must hold a value. Call IsBND_SpreadNull further down to
        ''' test the cell before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_Spread() As Double
            Get
                ' The Try covers only the cast. A DBNull cell makes CType throw
                ' InvalidCastException, and the Catch turns that into StrongTypingException.
                ' Callers therefore see one exception type for an empty cell in any column of this
                ' row.
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpreadColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' The caught cast error goes in as the inner exception, so the type that
                    ' failed to convert can still be inspected.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_Spread' in table 'pLorvoVexPositionMstHstSelectMstNProdDetail' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events. Between BeginEdit and EndEdit the value sits only in the proposed
                ' version. Assigning Nothing stores 0.0, not DBNull, so use SetBND_SpreadNull to
                ' empty the cell.
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpreadColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short view of BND_LCDAdj, with the same cast-or-StrongTypingException read as
        ''' BND_Spread. A DBNull cell throws rather than coming back as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_LCDAdj() As Short
            Get
                Try 
                    ' Example: a cell holding a boxed 2 returns 2. After SetBND_LCDAdjNull the
                    ' same read throws, and IsBND_LCDAdjNull returns True.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDAdjColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_LCDAdj' in table 'pLorvoVexPositionMstHstSelectMstNProdDetail' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                ' The value reaches the indexer boxed as a Short. The column's DataType decides
                ' whether it is stored as is, converted, or rejected with an ArgumentException.
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDAdjColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BND_NCDAdj follows BND_LCDAdj exactly: a Short property, a DBNull read becomes
        ''' StrongTypingException, and a write goes straight into the cell. The two are separate
        ''' cells.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_NCDAdj() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDAdjColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_NCDAdj' in table 'pLorvoVexPositionMstHstSelectMstNProdDetail' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                ' This setter checks nothing itself. Any limit on the stored Short must come from
                ' the table's constraints or from handlers of its change events.
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDAdjColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date view of BND_LCD. Date is a value type, so an empty cell cannot come back as
        ''' Nothing, and the getter throws instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_LCD() As Date
            Get
                Try 
                    ' Call IsBND_LCDNull first whenever the source row might lack this date.
                    ' Otherwise this cast is where the read fails.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_LCD' in table 'pLorvoVexPositionMstHstSelectMstNProdDetail' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing here stores the default Date value rather than DBNull.
                ' SetBND_LCDNull is the way to empty the cell.
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BND_NCD is read and written the same way as BND_LCD. Clearing one of them with its
        ''' SetXxxNull sub leaves the other untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_NCD() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is caught. Other failures from the indexer, such
                    ' as reading a deleted row, pass up unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_NCD' in table 'pLorvoVexPositionMstHstSelectMstNProdDetail' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BND_MaturityDate4NCD is a third Date cell, separate from BND_LCD and BND_NCD. It has its
        ''' own null pair further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_MaturityDate4NCD() As Date
            Get
                Try 
                    ' Each Date property looks up its own column through the table reference on
                    ' every call, so the order of reads among them does not matter.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDate4NCDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The message is split over two lines only for length. The pieces join back
                    ' into the full table name "pLorvoVexPositionMstHstSelectMstNProdDetail".
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_MaturityDate4NCD' in table 'pLorvoVexPositionMstHstSelectMstN"& _ 
                            "ProdDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDate4NCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of BND_qBondType. A String could carry Nothing, but a DBNull cell still
        ''' throws, because the Visual Basic conversion from DBNull to String raises
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_qBondType() As String
            Get
                Try 
                    ' An empty string in the cell comes back as "" and does not count as null.
                    ' Only DBNull reaches the Catch.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qBondTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_qBondType' in table 'pLorvoVexPositionMstHstSelectMstNProdDetai"& _ 
                            "l' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qBondTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of BND_SpecialValuation. A DBNull cell throws rather than reading as False,
        ''' so an empty cell and a False cell stay distinguishable on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_SpecialValuation() As Boolean
            Get
                Try 
                    ' A stored Boolean is returned unchanged. A caller that wants a default for an
                    ' empty cell must check the cell for DBNull and supply that default itself.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpecialValuationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_SpecialValuation' in table 'pLorvoVexPositionMstHstSelectMstNP"& _ 
                            "rodDetail' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing stores False, not DBNull.
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpecialValuationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double view of BND_CreditScore, with the same DBNull-to-StrongTypingException handling
        ''' as BND_Spread.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_CreditScore() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CreditScoreColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_CreditScore' in table 'pLorvoVexPositionMstHstSelectMstNProdDe"& _ 
                            "tail' is DBNull.", e)
                End Try
            End Get
            Set
                ' As with BND_Spread, assigning Nothing writes 0.0. A cleared score and a zero
                ' score are only told apart if DBNull is written into the cell.
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CreditScoreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short view of BND_Term. A DBNull cell throws StrongTypingException instead of returning
        ''' 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_Term() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_TermColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_Term' in table 'pLorvoVexPositionMstHstSelectMstNProdDetail' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_TermColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short view of BND_SecuredFlag. The property accepts any Short value and does no mapping
        ''' to True or False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BND_SecuredFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SecuredFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BND_SecuredFlag' in table 'pLorvoVexPositionMstHstSelectMstNProdDet"& _ 
                            "ail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SecuredFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double view of EQT_PaidUpCapital. The cast returns the stored number with no rounding or
        ''' scaling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EQT_PaidUpCapital() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_PaidUpCapitalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EQT_PaidUpCapital' in table 'pLorvoVexPositionMstHstSelectMstNProdD"& _ 
                            "etail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_PaidUpCapitalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of EQT_UnitTrust. DBNull throws, while "" and any other text come back as
        ''' stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EQT_UnitTrust() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_UnitTrustColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EQT_UnitTrust' in table 'pLorvoVexPositionMstHstSelectMstNProdDeta"& _ 
                            "il' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.EQT_UnitTrustColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of CSH_qCPCode, read and written exactly like BND_qBondType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CSH_qCPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSH_qCPCode' in table 'pLorvoVexPositionMstHstSelectMstNProdDetail"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                ' The string is stored as given. No trimming or case change happens in this
                ' setter.
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of CSH_qCshType, using the same cast-and-wrap read as every other property
        ''' in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CSH_qCshType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCshTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSH_qCshType' in table 'pLorvoVexPositionMstHstSelectMstNProdDeta"& _ 
                            "il' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_qCshTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short view of CSH_ForeignBnk. An empty cell throws on read, so check the cell for DBNull
        ''' first when it may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CSH_ForeignBnk() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_ForeignBnkColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSH_ForeignBnk' in table 'pLorvoVexPositionMstHstSelectMstNProdDet"& _ 
                            "ail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_ForeignBnkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer view of CSH_Basis, the one Integer property in this class. Its 32-bit range is
        ''' wider than that of the Short properties above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CSH_Basis() As Integer
            Get
                Try 
                    ' Example: a stored 2 comes back as 2, while a stored DBNull goes to the Catch
                    ' below and surfaces as StrongTypingException.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_BasisColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSH_Basis' in table 'pLorvoVexPositionMstHstSelectMstNProdDetail' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CSH_BasisColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when the DEV_qDerType cell holds DBNull. DataRow.IsNull receives the column
        ''' object, not a column name, so no lookup by name happens on each call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEV_qDerTypeNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_qDerTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEV_qDerTypeNull()
            ' Convert.DBNull is the same object as DBNull.Value, so after this call
            ' IsDEV_qDerTypeNull returns True. The write goes through the indexer, so change
            ' events fire and an open edit keeps it in the proposed version.
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_qDerTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for DEV_CPCode. It pairs with SetDEV_CPCodeNull, and both act on that single
        ''' cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEV_CPCodeNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_CPCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEV_CPCodeNull()
            ' Empties only DEV_CPCode. Other DEV_ cells keep their values.
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_CPCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when DEV_Exchange holds DBNull. A stored zero or empty text gives False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEV_ExchangeNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_ExchangeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEV_ExchangeNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_ExchangeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DEV_MaturityDate is a different column from BND_MaturityDate and BND_MaturityDate4NCD,
        ''' and each has its own test and clear pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEV_MaturityDateNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_MaturityDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEV_MaturityDateNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_MaturityDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for DEV_DerTypeDescription. Like the other tests, it reads the row's current
        ''' value, so a pending edit that cleared the cell is already reported as null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEV_DerTypeDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_DerTypeDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEV_DerTypeDescriptionNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_DerTypeDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for BND_qRank. It returns True after SetBND_qRankNull until a value is written
        ''' into the cell again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_qRankNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qRankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_qRankNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qRankColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for BND_SingleIssue. Calling it on a deleted row throws, just as the indexer
        ''' does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_SingleIssueNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SingleIssueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_SingleIssueNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SingleIssueColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for BND_Frequency, which pairs with SetBND_FrequencyNull below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_FrequencyNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_FrequencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_FrequencyNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_FrequencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for BND_Coupon. Each call reads the cell afresh, so the result reflects any
        ''' write made since the last call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_CouponNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CouponColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_CouponNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CouponColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for BND_MaturityDate, which is independent of the DEV_MaturityDate and
        ''' BND_MaturityDate4NCD tests.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_MaturityDateNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_MaturityDateNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for BND_ExcelBasis, which pairs with SetBND_ExcelBasisNull below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_ExcelBasisNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_ExcelBasisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_ExcelBasisNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_ExcelBasisColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for BND_HolBasis, which pairs with SetBND_HolBasisNull below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_HolBasisNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_HolBasisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_HolBasisNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_HolBasisColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the BND_Spread getter. When this returns True, that getter throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_SpreadNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpreadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_SpreadNull()
            ' Example: after this call IsBND_SpreadNull gives True. Assigning BND_Spread = 1.5
            ' then makes it False again, and the getter returns 1.5.
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpreadColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the BND_LCDAdj getter, in the same role as IsBND_SpreadNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_LCDAdjNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDAdjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_LCDAdjNull()
            ' The only way in this class to empty BND_LCDAdj, because the Short setter cannot
            ' carry DBNull.
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDAdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the BND_NCDAdj getter. Test it before reading whenever the cell may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_NCDAdjNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDAdjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_NCDAdjNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDAdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the BND_LCD getter, which otherwise throws on an empty date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_LCDNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_LCDNull()
            ' Empties BND_LCD. The BND_LCD setter cannot do this, because Nothing becomes the
            ' default Date value.
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the BND_NCD getter. It is independent of the BND_LCD test.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_NCDNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_NCDNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the BND_MaturityDate4NCD getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBND_MaturityDate4NCDNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDate4NCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBND_MaturityDate4NCDNull()
            ' Empties BND_MaturityDate4NCD. Afterwards its getter throws until a Date is assigned
            ' again.
            Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDate4NCDColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
