' Adds column-level access to two typed row classes of the dsCALSAVOTran DataSet. For
' TmpSecurityCalsavoRow it adds paired null helpers: each IsXNull asks the base DataRow.IsNull
' about one column, found through the cached table reference, and each SetXNull writes
' Convert.DBNull into that column. For aaDORDAVIOFundCalsavoRow it supplies the constructor that
' caches the owning typed table, and read/write properties that send every access through that
' table's column objects into the DataRow indexer. Getters convert with CType and setters pass the
' value straight to the indexer, so conversion and validation failures surface as exceptions at
' the call site. The aaDORDAVIOFundCalsavoRow getters have no null guard, so a DBNull cell there
' makes the conversion throw.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVOTran
        Inherits Global.System.Data.DataSet
        
        Partial Public Class TmpSecurityCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The column is passed as a DataColumn object rather than by name, which avoids a name
            ''' lookup on each call. IsNull returns True only when the cell holds DBNull, so a
            ''' stored 0 in REDEMPTION_VAL counts as a value. On a row whose RowState is Deleted,
            ''' IsNull has no current record to read and throws DeletedRowInaccessibleException
            ''' instead of returning False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsREDEMPTION_VALNull() As Boolean
                ' The value read is the row's default version: the Proposed value while an edit
                ' opened by BeginEdit is pending, otherwise the Current value.
                Return Me.IsNull(Me.tableTmpSecurityCalsavo.REDEMPTION_VALColumn)
            End Function
            
            ''' <summary>
            ''' Convert.DBNull is the same singleton as DBNull.Value, so IsREDEMPTION_VALNull
            ''' returns True right after this call. Writing through the indexer raises the table's
            ''' ColumnChanging and ColumnChanged events. For an attached row that was Unchanged, it
            ''' moves RowState to Modified, so AcceptChanges or RejectChanges later decides whether
            ''' the null is kept.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetREDEMPTION_VALNull()
                Me(Me.tableTmpSecurityCalsavo.REDEMPTION_VALColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Each Is/Set pair below reads or writes exactly one column and touches no other, so
            ''' clearing UDF_DATE1 leaves UDF_DATE2 as it was, and the pairs can be called in any
            ''' order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUDF_DATE1Null() As Boolean
                Return Me.IsNull(Me.tableTmpSecurityCalsavo.UDF_DATE1Column)
            End Function
            
            ''' <summary>
            ''' Whether DBNull is accepted depends on the column's AllowDBNull setting. Where nulls
            ''' are disallowed, DataTable raises NoNullAllowedException when the change is committed
            ''' to the row, not when this method is entered.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUDF_DATE1Null()
                Me(Me.tableTmpSecurityCalsavo.UDF_DATE1Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' After RejectChanges the row returns to its original values. A SetUDF_DATE2Null that
            ''' was rolled back therefore makes this return whatever nullness the cell had before.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUDF_DATE2Null() As Boolean
                Return Me.IsNull(Me.tableTmpSecurityCalsavo.UDF_DATE2Column)
            End Function
            
            ''' <summary>
            ''' A ColumnChanging handler receives DBNull.Value as ProposedValue and can replace it
            ''' or throw to veto the change. The value finally stored is whatever remains after that
            ''' event, so this method alone does not guarantee a null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUDF_DATE2Null()
                Me(Me.tableTmpSecurityCalsavo.UDF_DATE2Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The check reads one cell and changes nothing, so calling it repeatedly, or from
            ''' inside a RowChanged handler, does not alter RowState or raise events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUDF_CHAR1Null() As Boolean
                Return Me.IsNull(Me.tableTmpSecurityCalsavo.UDF_CHAR1Column)
            End Function
            
            ''' <summary>
            ''' Calling this on a cell that is already DBNull still goes through the indexer, so the
            ''' column change events fire again even though the stored value is the same.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUDF_CHAR1Null()
                Me(Me.tableTmpSecurityCalsavo.UDF_CHAR1Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUDF_CHAR2Null() As Boolean
                Return Me.IsNull(Me.tableTmpSecurityCalsavo.UDF_CHAR2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUDF_CHAR2Null()
                Me(Me.tableTmpSecurityCalsavo.UDF_CHAR2Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The UDF_CHAR pairs differ only in the column they target; a new pair for another
            ''' column needs the same two-line shape and a matching column property on the typed
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUDF_CHAR3Null() As Boolean
                Return Me.IsNull(Me.tableTmpSecurityCalsavo.UDF_CHAR3Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUDF_CHAR3Null()
                Me(Me.tableTmpSecurityCalsavo.UDF_CHAR3Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUDF_CHAR4Null() As Boolean
                Return Me.IsNull(Me.tableTmpSecurityCalsavo.UDF_CHAR4Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUDF_CHAR4Null()
                Me(Me.tableTmpSecurityCalsavo.UDF_CHAR4Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUDF_CHAR5Null() As Boolean
                Return Me.IsNull(Me.tableTmpSecurityCalsavo.UDF_CHAR5Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUDF_CHAR5Null()
                Me(Me.tableTmpSecurityCalsavo.UDF_CHAR5Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Inside an open BeginEdit, this reads the Proposed value. A SetMKT_PRICE_DATETIMENull
            ''' made in the same edit is therefore already visible here before EndEdit runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMKT_PRICE_DATETIMENull() As Boolean
                Return Me.IsNull(Me.tableTmpSecurityCalsavo.MKT_PRICE_DATETIMEColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMKT_PRICE_DATETIMENull()
                ' Writing DBNull does not remove the column or its original value. The Original
                ' version still holds the old datetime until AcceptChanges, so change-tracking
                ' code can still compare against it.
                Me(Me.tableTmpSecurityCalsavo.MKT_PRICE_DATETIMEColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUNIT_TRUST_IDNull() As Boolean
                Return Me.IsNull(Me.tableTmpSecurityCalsavo.UNIT_TRUST_IDColumn)
            End Function
            
            ''' <summary>
            ''' For a previously unchanged attached row, clearing this column makes the row appear
            ''' in GetChanges with DataRowState.Modified, and the DBNull becomes the Current value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUNIT_TRUST_IDNull()
                Me(Me.tableTmpSecurityCalsavo.UNIT_TRUST_IDColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaDORDAVIOFundCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The DataRowBuilder is produced by DataTable internals, so instances come from the
            ''' owning table's row creation rather than from arbitrary callers. Friend keeps the
            ''' constructor out of reach outside this assembly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor binds the row to its table and record slots, and Me.Table
                ' is only usable after it returns. The cast that follows must therefore stay below
                ' this call.
                MyBase.New(rb)
                ' This cast assumes the builder belongs to an aaDORDAVIOFundCalsavoDataTable. Any other
                ' table type makes CType throw InvalidCastException here, and the cached field
                ' would otherwise be the wrong type for every accessor.
                Me.tableaaDORDAVIOFundCalsavo = CType(Me.Table,aaDORDAVIOFundCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' Every property below follows one pattern: the cached typed table supplies the
            ''' DataColumn, the DataRow indexer reads or writes the default-version value, and the
            ''' getter converts it with CType. None checks IsNull first, so a DBNull cell makes
            ''' CType raise InvalidCastException instead of returning Nothing or a default.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' When the cell holds a String, CType returns it unchanged. Other stored
                    ' values are formatted by VB conversion rules; for example, a boxed Integer 12
                    ' becomes "12".
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.qFundCodeColumn),String)
                End Get
                Set
                    ' The indexer converts value to the column's DataType and raises
                    ' ColumnChanging and ColumnChanged. A value the column cannot store raises
                    ' ArgumentException, as does a string longer than the column's MaxLength when
                    ' one is set.
                    Me(Me.tableaaDORDAVIOFundCalsavo.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundPrefix() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.FundPrefixColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.FundPrefixColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundPrefixMap() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.FundPrefixMapColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.FundPrefixMapColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.FundNameColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.FundNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundDesc() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.FundDescColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.FundDescColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Short getter accepts any stored value that VB can narrow to Int16. A stored 3
            ''' returns 3, and a stored Double 2.5 rounds to even and returns 2, while 3.5 returns
            ''' 4. A stored 40000 lies outside -32768..32767 and raises OverflowException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BNDSource() As Short
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.BNDSourceColumn),Short)
                End Get
                Set
                    ' A Short assigned into the Object indexer widens implicitly, so this line
                    ' does not rely on Option Strict Off. How the number is finally stored is
                    ' decided by the column's DataType.
                    Me(Me.tableaaDORDAVIOFundCalsavo.BNDSourceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' EQTSource, DEVSource and FXSource repeat the BNDSource pattern, each on its own
            ''' column. Setting one of them never changes the others, and no shown code keeps the
            ''' four consistent with each other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EQTSource() As Short
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.EQTSourceColumn),Short)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.EQTSourceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DEVSource() As Short
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.DEVSourceColumn),Short)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.DEVSourceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FXSource() As Short
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.FXSourceColumn),Short)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.FXSourceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The String properties from here to ContactPerson all behave like qFundCode: no
            ''' trimming, case folding or validation happens in the row, so whatever text is
            ''' assigned is what the column stores, subject only to the column's own limits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundCurrency() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.FundCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.FundCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentEntityLoc() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.PaymentEntityLocColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.PaymentEntityLocColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentEntityFor() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.PaymentEntityForColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.PaymentEntityForColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ForeignLiquidityCurr() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.ForeignLiquidityCurrColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.ForeignLiquidityCurrColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qManagerCode() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.qManagerCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.qManagerCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.qCPCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ADI() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.ADIColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.ADIColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ADINo() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.ADINoColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.ADINoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The flag properties are typed Short, not Boolean. Under Option Strict Off, using one
            ''' directly as an If condition converts any nonzero value to True, so 2 and -1 both
            ''' count as set and only 0 counts as clear.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EqtMonitorFlag() As Short
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.EqtMonitorFlagColumn),Short)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.EqtMonitorFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndMonitorFlag() As Short
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.BndMonitorFlagColumn),Short)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.BndMonitorFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter converts the stored value to Double. A stored Decimal such as 0.1 becomes
            ''' the nearest binary Double, which is not exactly 0.1, so comparing the result with
            ''' money literals should allow for rounding.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundPaidUpCapital() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.FundPaidUpCapitalColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.FundPaidUpCapitalColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MgsFlag() As Short
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.MgsFlagColumn),Short)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.MgsFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCDSAcc() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.qCDSAccColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.qCDSAccColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A stored Date comes back as is. A stored String would be parsed by VB date
            ''' conversion under the current culture, so the same text such as "03/04" can produce
            ''' different dates on machines with different regional settings.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FinanceYrStart() As Date
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.FinanceYrStartColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.FinanceYrStartColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FinanceYrEnd, FinanceYrStart and NomFinanceYrEnd are independent columns with
            ''' independent setters. This class does not check that a start falls before an end, so
            ''' any such rule has to be applied by the caller or by table constraints.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FinanceYrEnd() As Date
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.FinanceYrEndColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.FinanceYrEndColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NomFinanceYrEnd() As Date
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.NomFinanceYrEndColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.NomFinanceYrEndColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' InactiveDate and the Short Inactive property further down are separate columns.
            ''' Setting one does not update the other, so code that marks a fund inactive has to
            ''' write both if both are meant to agree.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property InactiveDate() As Date
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.InactiveDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.InactiveDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PlaceFlag() As Short
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.PlaceFlagColumn),Short)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.PlaceFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCshCPGroup() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.qCshCPGroupColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.qCshCPGroupColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The Integer getter narrows by CType. A stored Long 3000000000 exceeds the Int32
            ''' maximum of 2147483647 and raises OverflowException, while a stored Short such as 90
            ''' widens to 90 without loss.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaxTenor() As Integer
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.MaxTenorColumn),Integer)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.MaxTenorColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SMFIslamic() As Short
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.SMFIslamicColumn),Short)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.SMFIslamicColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LimitGrp() As Short
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.LimitGrpColumn),Short)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.LimitGrpColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PrintPageFlag() As Short
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.PrintPageFlagColumn),Short)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.PrintPageFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Double setter accepts NaN and the infinities. Whether they can be kept depends on
            ''' the column's DataType: a Decimal column, for instance, cannot hold NaN, so the
            ''' indexer would raise ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property _7DLimit() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo._7DLimitColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo._7DLimitColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property _31DLimit() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo._31DLimitColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo._31DLimitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CreditLimit is Short, unlike the Double limits above, so it holds only whole numbers
            ''' in -32768..32767. With Option Strict Off, passing an Integer 40000 to this setter
            ''' compiles but raises OverflowException at run time during the implicit narrowing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CreditLimit() As Short
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.CreditLimitColumn),Short)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.CreditLimitColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundType() As Short
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.qFundTypeColumn),Short)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.qFundTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndInLimit() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.BndInLimitColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.BndInLimitColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Inactive() As Short
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.InactiveColumn),Short)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.InactiveColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCompanyID() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.qCompanyIDColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.qCompanyIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The row only stores the sort value; no ordering is applied here. Two rows with the
            ''' same index are accepted unless the table defines a unique constraint on this column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundSortIndex() As Integer
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.FundSortIndexColumn),Integer)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.FundSortIndexColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SpecialValuation() As Short
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.SpecialValuationColumn),Short)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.SpecialValuationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ManagementFee and TrusteeFee are exposed as String, so arithmetic needs a parse.
            ''' Under Option Strict Off, implicit String-to-number conversion follows the current
            ''' culture's number format, so the same text can parse differently on differently
            ''' configured machines.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ManagementFee() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.ManagementFeeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.ManagementFeeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrusteeFee() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.TrusteeFeeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.TrusteeFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ForeignFlag and UTFlag follow the Short flag rules described at EqtMonitorFlag: any
            ''' nonzero value is truthy when used as a condition, and values outside Int16 range
            ''' overflow in the getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ForeignFlag() As Short
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.ForeignFlagColumn),Short)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.ForeignFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UTFlag() As Short
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.UTFlagColumn),Short)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.UTFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FG1() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.FG1Column),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.FG1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FG2() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.FG2Column),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOFundCalsavo.FG2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The setter's String parameter cannot carry DBNull. To clear this cell, a caller must
            ''' assign DBNull.Value through the DataRow indexer directly, after which this getter
            ''' throws until a string is written back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContactPerson() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.ContactPersonColumn),String)
                End Get
                Set
                    ' Assigning here while the row is Detached only changes the row's own record.
                    ' Table-level constraints such as uniqueness are checked when the row is added
                    ' to its table.
                    Me(Me.tableaaDORDAVIOFundCalsavo.ContactPersonColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
