' Defines typed row classes nested inside the DsProGenFo DataSet. Each class inherits DataRow and
' reads or writes its cells through the column objects of its own typed table. A row is built only
' from a DataRowBuilder that its table supplies. The constructor casts Me.Table once, and every
' accessor reuses that cached reference. Typed getters convert the stored Object to String, Date,
' Decimal or Integer, and most of them turn the InvalidCastException raised on DBNull into a
' StrongTypingException that names the column. Callers test a nullable column with its IsXNull
' function before reading it and clear it with SetXNull. All writes go through the base DataRow
' indexer, so type checks, null rules, constraints, row-state changes and column events stay in
' DataRow and DataTable.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_Common
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_MstClientRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The client row's nullable columns each get a pair of members here: an IsXNull function
        ''' that tests for DBNull and a SetXNull sub that stores DBNull. Reading through the typed
        ''' property of a column that is DBNull throws, so code that handles optional client data
        ''' should call the matching IsXNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isres_own_shipNull() As Boolean
            ' DataRow.IsNull compares the default version of the cell with DBNull, so a value
            ' proposed inside BeginEdit is already seen here. On a deleted row it raises
            ' DeletedRowInaccessibleException instead of returning False.
            Return Me.IsNull(Me.tableSELDALIX_MstClient.res_own_shipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setres_own_shipNull()
            ' The write goes through the DataRow indexer, so a column with AllowDBNull set to
            ' False rejects it with NoNullAllowedException. On an attached Unchanged row the state
            ' becomes Modified, and the table raises ColumnChanging and ColumnChanged as for any
            ' other assignment.
            Me(Me.tableSELDALIX_MstClient.res_own_shipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isno_dependNull() As Boolean
            ' The lookup uses the DataColumn object held by the typed table, not a column name. A
            ' renamed or case-changed name string therefore cannot send the test to the wrong
            ' column.
            Return Me.IsNull(Me.tableSELDALIX_MstClient.no_dependColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setno_dependNull()
            Me(Me.tableSELDALIX_MstClient.no_dependColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isself_employedNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.self_employedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setself_employedNull()
            ' Convert.DBNull is the same singleton as DBNull.Value, so other code that compares a
            ' cell with DBNull.Value or calls IsDBNull sees this cleared value as null.
            Me(Me.tableSELDALIX_MstClient.self_employedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsoccupationNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.occupationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetoccupationNull()
            Me(Me.tableSELDALIX_MstClient.occupationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEmployerNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.EmployerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEmployerNull()
            Me(Me.tableSELDALIX_MstClient.EmployerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issource_of_fundsNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.source_of_fundsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsource_of_fundsNull()
            Me(Me.tableSELDALIX_MstClient.source_of_fundsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The remarks column has its own null state, separate from source_of_funds. Clearing one
        ''' column leaves the other unchanged, and each needs its own check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issource_of_funds_remarksNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.source_of_funds_remarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsource_of_funds_remarksNull()
            Me(Me.tableSELDALIX_MstClient.source_of_funds_remarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ismom_maid_nameNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.mom_maid_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setmom_maid_nameNull()
            Me(Me.tableSELDALIX_MstClient.mom_maid_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isinc_prov_relNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.inc_prov_relColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setinc_prov_relNull()
            Me(Me.tableSELDALIX_MstClient.inc_prov_relColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsepfssNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.epfssColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetepfssNull()
            Me(Me.tableSELDALIX_MstClient.epfssColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscrs_ind_clntNull() As Boolean
            ' Like the other checks, this is True only for DBNull. An empty string stored in the
            ' column counts as a value and returns False.
            Return Me.IsNull(Me.tableSELDALIX_MstClient.crs_ind_clntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcrs_ind_clntNull()
            Me(Me.tableSELDALIX_MstClient.crs_ind_clntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscrs_ind_fr_tax_residentNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.crs_ind_fr_tax_residentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcrs_ind_fr_tax_residentNull()
            Me(Me.tableSELDALIX_MstClient.crs_ind_fr_tax_residentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscrs_cp_fr_tax_residentNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.crs_cp_fr_tax_residentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcrs_cp_fr_tax_residentNull()
            Me(Me.tableSELDALIX_MstClient.crs_cp_fr_tax_residentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The method name is the column name is_cooling_off with the Is and Null wrappers added,
        ''' which is why the prefix appears twice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isis_cooling_offNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.is_cooling_offColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setis_cooling_offNull()
            Me(Me.tableSELDALIX_MstClient.is_cooling_offColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmaritalNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.maritalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmaritalNull()
            Me(Me.tableSELDALIX_MstClient.maritalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOP_ipNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.OP_ipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOP_ipNull()
            ' Clearing only changes the in-memory row. The database value is replaced only when
            ' the DataSet is later saved through an adapter that sends Modified rows.
            Me(Me.tableSELDALIX_MstClient.OP_ipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isold_ic_typeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClient.old_ic_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setold_ic_typeNull()
            ' Inside BeginEdit, this assignment is only a proposed value: CancelEdit restores the
            ' earlier value and EndEdit commits the DBNull.
            Me(Me.tableSELDALIX_MstClient.old_ic_typeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TmpFENNODEX_AIMS_TradeImport_SecRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once by the constructor and used by every accessor to reach column objects, so no
        ''' accessor has to cast Me.Table again.
        ''' </summary>
        Private tableTmpFENNODEX_AIMS_TradeImport_Sec As TmpFENNODEX_AIMS_TradeImport_SecDataTable
        
        ''' <summary>
        ''' Friend scope plus the DataRowBuilder argument mean that code outside this assembly
        ''' cannot construct the row. New instances come from the typed table's NewRow path, which
        ''' supplies the builder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' MyBase.New has to run first because it attaches the row to its table. Only after
            ' that does Me.Table return the owner used on the next line.
            MyBase.New(rb)
            ' If the owning table is not this typed table, the CType raises InvalidCastException
            ' here, at construction, rather than later inside an accessor.
            Me.tableTmpFENNODEX_AIMS_TradeImport_Sec = CType(Me.Table,TmpFENNODEX_AIMS_TradeImport_SecDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Integer
            Get
                ' Unlike the string and date getters, this getter has no Try, so a DBNull ID
                ' surfaces as a plain InvalidCastException. A boxed Integer 42 in the cell comes
                ' back as 42.
                Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.IDColumn),Integer)
            End Get
            Set
                ' Assigning an ID that another row already holds fails with ConstraintException if
                ' the column belongs to a unique constraint or primary key on the table.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecID() As String
            Get
                ' The Try exists to reshape the failure. CType of DBNull to String throws
                ' InvalidCastException, and the catch re-raises it as a StrongTypingException that
                ' names column and table.
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.SecIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is passed as the inner exception, so its
                    ' stack and message stay available when this error is logged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecID' in table 'TmpFENNODEX_AIMS_TradeImport_Sec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.SecIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecCcy() As String
            Get
                Try 
                    ' A stored value such as "USD" returns unchanged. Only a DBNull cell takes the
                    ' catch path, so callers reading optional currency data should test
                    ' IsSecCcyNull first.
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.SecCcyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecCcy' in table 'TmpFENNODEX_AIMS_TradeImport_Sec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.SecCcyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileName() As String
            Get
                Try 
                    ' FileName is read as whatever string the cell holds, with no trimming or path
                    ' handling done here.
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.FileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileName' in table 'TmpFENNODEX_AIMS_TradeImport_Sec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.FileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImportDate() As Date
            Get
                Try 
                    ' CType unboxes a stored DateTime as it is, including its Kind and time part.
                    ' A DBNull cell raises StrongTypingException rather than returning
                    ' Date.MinValue.
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.ImportDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportDate' in table 'TmpFENNODEX_AIMS_TradeImport_Sec' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Date is boxed and stored, and the column's DataType decides whether the
                ' indexer accepts it or converts it.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.ImportDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecIDNull() As Boolean
            ' Callers use this before reading SecID: for a row whose SecID is DBNull it returns
            ' True, and reading SecID would throw StrongTypingException.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.SecIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecIDNull()
            ' After this, IsSecIDNull returns True and the SecID getter throws until a string is
            ' assigned again.
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.SecIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecCcyNull() As Boolean
            ' Like IsSecIDNull, this tests only for DBNull, so an empty currency string returns
            ' False.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.SecCcyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecCcyNull()
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.SecCcyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFileNameNull() As Boolean
            ' Testing this first is the only way to read FileName without catching
            ' StrongTypingException when the file name is optional.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.FileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFileNameNull()
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.FileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsImportDateNull() As Boolean
            ' True for a DBNull import date. The ImportDate getter throws in exactly that case, so
            ' this check is the non-throwing guard for it.
            Return Me.IsNull(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.ImportDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetImportDateNull()
            ' This clears only ImportDate; SecID, SecCcy and FileName keep their values and null
            ' states.
            Me(Me.tableTmpFENNODEX_AIMS_TradeImport_Sec.ImportDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SELDALIX_SyncAmlataggingToFundGrpAssignRow
        Inherits Global.System.Data.DataRow
        
        Private tableSELDALIX_SyncAmlataggingToFundGrpAssign As SELDALIX_SyncAmlataggingToFundGrpAssignDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' This row class defines only its constructor, so its cells are reached through the
            ' base DataRow indexer by column name, index or DataColumn. Those reads return Object,
            ' not a converted type.
            Me.tableSELDALIX_SyncAmlataggingToFundGrpAssign = CType(Me.Table,SELDALIX_SyncAmlataggingToFundGrpAssignDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TmpFENNODEX_AIMS_TradeImportRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties the row to the trade-import table, and every accessor below reads its
            ' column objects through this reference.
            Me.tableTmpFENNODEX_AIMS_TradeImport = CType(Me.Table,TmpFENNODEX_AIMS_TradeImportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Integer
            Get
                ' As with the other ID getter, a DBNull here escapes as InvalidCastException
                ' rather than StrongTypingException.
                Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Try 
                    ' Reading FundName on a row where it is DBNull throws StrongTypingException; a
                    ' stored string such as "Growth" returns as is.
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.FundNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.StockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCode' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.StockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuySellFlag() As String
            Get
                Try 
                    ' The flag is returned exactly as stored. No check here limits it to
                    ' particular buy or sell codes, so any such rule must live where the row is
                    ' filled or consumed.
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.BuySellFlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuySellFlag' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.BuySellFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Try 
                    ' A trade date stored with a time part keeps that time; no truncation to
                    ' midnight happens here.
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.TradeDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDate' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Try 
                    ' SettleDate and TradeDate are read independently, and nothing in this row
                    ' enforces any order between them.
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.SettleDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleDate' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.SettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Quantity() As Decimal
            Get
                Try 
                    ' A cell holding the boxed Decimal 1500.25 returns 1500.25 exactly. A DBNull
                    ' cell raises StrongTypingException with the InvalidCastException as its
                    ' InnerException.
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.QuantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalAmount() As Decimal
            Get
                Try 
                    ' The amount is returned as stored, and the getter does no rounding or sign
                    ' handling, so a negative value comes back negative.
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.TotalAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAmount' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.TotalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalAccInt() As Decimal
            Get
                Try 
                    ' TotalAccInt follows the same Decimal path as TotalAmount. It is a separate
                    ' cell and is never derived from the other amounts here.
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.TotalAccIntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAccInt' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.TotalAccIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Brokerage() As Decimal
            Get
                Try 
                    ' Brokerage is a stored value and is not computed from Quantity or
                    ' TotalAmount. A DBNull cell throws StrongTypingException like the other
                    ' Decimal getters.
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.BrokerageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brokerage' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.BrokerageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Broker() As String
            Get
                Try 
                    ' Broker returns the stored text, or throws StrongTypingException naming the
                    ' Broker column when the cell is DBNull.
                    Return CType(Me(Me.tableTmpFENNODEX_AIMS_TradeImport.BrokerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Broker' in table 'TmpFENNODEX_AIMS_TradeImport' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the indexer marks an attached Unchanged row as Modified, so
                ' the new broker value is included the next time the table's changes are saved.
                Me(Me.tableTmpFENNODEX_AIMS_TradeImport.BrokerColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
