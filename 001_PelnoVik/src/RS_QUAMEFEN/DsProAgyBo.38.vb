' Typed row classes expose each column of their DataSet table as a property: the getter reads the
' DataRow indexer and converts with CType, and the setter writes back through the same indexer.
' Each row class keeps its owning typed table in a private field and uses that table's column
' objects to address cells. Lod_CovenantsRow sits in the middle of the relations shown. It
' navigates up to a Lod_HORetentionContractCalsavoRow and down to arrays of
' Lod_CovenantBreakdownRow and Lod_CovenantsAdvisorRefMappingRow, and those child rows navigate
' back up to it, all by relation name. Of the properties shown, only Lod_Main's EffectiveDate has
' a null test, a null setter and a StrongTypingException wrapper; reading a DBNull cell through
' any other property fails in the cast.
Namespace RS_QUAMEFEN
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _AgentLendingTaggingCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Every property of this row reaches its cells through the
        ''' table_AgentLendingTaggingCalsavo field, which is the typed table the row belongs to,
        ''' using that table's column objects as the indexer keys.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qLicenseAgent() As String
            Get
                ' The indexer returns Object and CType turns it into String. If the cell holds
                ' DBNull the cast throws InvalidCastException, so when a cell may be empty, test
                ' it with DataRow.IsNull before reading.
                Return CType(Me(Me.table_AgentLendingTaggingCalsavo.qLicenseAgentColumn),String)
            End Get
            Set
                ' Writing through the DataRow indexer lets DataRow check the value against the
                ' column's type and constraints. For a row already in its table and outside
                ' BeginEdit, it also moves an Unchanged row to Modified.
                Me(Me.table_AgentLendingTaggingCalsavo.qLicenseAgentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qComAssetClass() As String
            Get
                ' qComAssetClass follows the same cast as qLicenseAgent, so an empty cell throws
                ' instead of returning Nothing.
                Return CType(Me(Me.table_AgentLendingTaggingCalsavo.qComAssetClassColumn),String)
            End Get
            Set
                Me(Me.table_AgentLendingTaggingCalsavo.qComAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LicenseType() As String
            Get
                ' LicenseType is a plain String column with no conversion beyond the cast. Any
                ' length or format limits are those of the column, not of this property.
                Return CType(Me(Me.table_AgentLendingTaggingCalsavo.LicenseTypeColumn),String)
            End Get
            Set
                Me(Me.table_AgentLendingTaggingCalsavo.LicenseTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SharingRate is held as Double, so a value such as 0.1 is stored as a binary
        ''' approximation and sums over many rows can differ in the last digits. Commission,
        ''' HORetention and RecipientComm further down use Decimal instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SharingRate() As Double
            Get
                ' Double is a value type, so a DBNull cell cannot become a Double and the cast
                ' throws rather than yielding 0.
                Return CType(Me(Me.table_AgentLendingTaggingCalsavo.SharingRateColumn),Double)
            End Get
            Set
                Me(Me.table_AgentLendingTaggingCalsavo.SharingRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInDate is a Date, a value type. A DBNull cell makes the CType in the getter throw
        ''' instead of returning a default Date such as 1/1/0001.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_AgentLendingTaggingCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                ' The setter takes a Date, so this property can never write DBNull into the cell.
                Me(Me.table_AgentLendingTaggingCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' KeyInBy reads and writes a String cell in the same way as the other text columns
                ' of this row.
                Return CType(Me(Me.table_AgentLendingTaggingCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_AgentLendingTaggingCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Lod_MainRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This is the typed table that owns the row. The constructor sets it once so that each
        ''' property can reach the column objects without casting Me.Table on every access.
        ''' </summary>
        Private tableLod_Main As Lod_MainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' MyBase.New(rb) binds the row to the table that the builder belongs to. Me.Table has
            ' no value to cast until this call has run.
            MyBase.New(rb)
            ' The cast succeeds only when the builder's table is a Lod_MainDataTable, so a
            ' Lod_MainRow cannot be bound to any other table type. Because the constructor is
            ' Friend, code outside this assembly cannot call it directly.
            Me.tableLod_Main = CType(Me.Table,Lod_MainDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentCode() As String
            Get
                ' AgentCode and the String properties after it share the same behaviour: a DBNull
                ' cell throws InvalidCastException from the cast, not a StrongTypingException.
                Return CType(Me(Me.tableLod_Main.AgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableLod_Main.AgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CovenantCode() As String
            Get
                ' CovenantCode here is a stored value of Lod_Main. No relation is navigated from
                ' this row, so nothing ties it to a Lod_CovenantsRow in the code shown.
                Return CType(Me(Me.tableLod_Main.CovenantCodeColumn),String)
            End Get
            Set
                Me(Me.tableLod_Main.CovenantCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccPolicyNo() As String
            Get
                Return CType(Me(Me.tableLod_Main.AccPolicyNoColumn),String)
            End Get
            Set
                Me(Me.tableLod_Main.AccPolicyNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProductCode() As String
            Get
                Return CType(Me(Me.tableLod_Main.ProductCodeColumn),String)
            End Get
            Set
                Me(Me.tableLod_Main.ProductCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientCode() As String
            Get
                Return CType(Me(Me.tableLod_Main.ClientCodeColumn),String)
            End Get
            Set
                Me(Me.tableLod_Main.ClientCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PremiumMode() As String
            Get
                ' PremiumMode is taken as stored. No set of allowed values is checked on read or
                ' write.
                Return CType(Me(Me.tableLod_Main.PremiumModeColumn),String)
            End Get
            Set
                Me(Me.tableLod_Main.PremiumModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveDate() As Date
            Get
                ' The Try exists so that a null cell is reported with the column and table names
                ' and not as a bare cast error.
                Try 
                    ' When the cell holds DBNull, CType to Date throws InvalidCastException, which
                    ' the Catch below handles.
                    Return CType(Me(Me.tableLod_Main.EffectiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is passed as the inner exception, so the
                    ' first cause is still there for diagnosis. To avoid the throw, call
                    ' IsEffectiveDateNull before reading.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EffectiveDate' in table 'Lod_Main' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Date can never be Nothing in the database sense, so clearing this cell has to
                ' go through SetEffectiveDateNull.
                Me(Me.tableLod_Main.EffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RenewalCase() As String
            Get
                Return CType(Me(Me.tableLod_Main.RenewalCaseColumn),String)
            End Get
            Set
                Me(Me.tableLod_Main.RenewalCaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                ' Status is a free String. Its allowed values are not enforced in this row.
                Return CType(Me(Me.tableLod_Main.StatusColumn),String)
            End Get
            Set
                Me(Me.tableLod_Main.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLod_Main.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLod_Main.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' Unlike EffectiveDate above, a DBNull KeyInDate comes out as a plain
                ' InvalidCastException that does not name the column.
                Return CType(Me(Me.tableLod_Main.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLod_Main.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' qFundCode is read and written as a String cell with no further checks in this
                ' class.
                Return CType(Me(Me.tableLod_Main.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableLod_Main.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubProduct() As String
            Get
                ' SubProduct behaves like the other String columns: the column's own rules apply
                ' when the value is set.
                Return CType(Me(Me.tableLod_Main.SubProductColumn),String)
            End Get
            Set
                Me(Me.tableLod_Main.SubProductColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEffectiveDateNull() As Boolean
            ' DataRow.IsNull checks the current version of the cell for DBNull. It returns True
            ' exactly when the EffectiveDate getter would throw StrongTypingException.
            Return Me.IsNull(Me.tableLod_Main.EffectiveDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEffectiveDateNull()
            ' Convert.DBNull is DBNull.Value. Whether the write is accepted depends on the
            ' column's AllowDBNull setting; if it is False, DataRow rejects the assignment.
            Me(Me.tableLod_Main.EffectiveDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _AgentComCategoryCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This is the typed owning table. The constructor below sets it and each property uses it
        ''' to reach its column objects.
        ''' </summary>
        Private table_AgentComCategoryCalsavo As _AgentComCategoryCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast requires the builder's table to be an _AgentComCategoryCalsavoDataTable;
            ' with any other table type it throws.
            Me.table_AgentComCategoryCalsavo = CType(Me.Table,_AgentComCategoryCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentComCategory() As String
            Get
                ' Reading qAgentComCategory on a DBNull cell throws InvalidCastException. This row
                ' has no null-test helpers, so use DataRow.IsNull when a cell may be empty.
                Return CType(Me(Me.table_AgentComCategoryCalsavo.qAgentComCategoryColumn),String)
            End Get
            Set
                Me(Me.table_AgentComCategoryCalsavo.qAgentComCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                ' Description is read exactly as stored. This property adds no trimming or
                ' default.
                Return CType(Me(Me.table_AgentComCategoryCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.table_AgentComCategoryCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgencyCode() As String
            Get
                ' qAgencyCode is a stored String. No relation is navigated from it in this row.
                Return CType(Me(Me.table_AgentComCategoryCalsavo.qAgencyCodeColumn),String)
            End Get
            Set
                Me(Me.table_AgentComCategoryCalsavo.qAgencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_AgentComCategoryCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_AgentComCategoryCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' As a Date value type, KeyInDate throws on a DBNull cell rather than returning a
                ' default value.
                Return CType(Me(Me.table_AgentComCategoryCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_AgentComCategoryCalsavo.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Lod_CovenantsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This typed table field gives access to the column objects and to Table.ParentRelations
        ''' and ChildRelations, which the navigation members at the end of this class use.
        ''' </summary>
        Private tableLod_Covenants As Lod_CovenantsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast succeeds only for a Lod_CovenantsDataTable builder, which pins this row
            ' class to that table.
            Me.tableLod_Covenants = CType(Me.Table,Lod_CovenantsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CovenantCode() As String
            Get
                ' CovenantCode is an ordinary String cell. Changing it through this property
                ' changes only this row's value; the code shown does not update any child rows.
                Return CType(Me(Me.tableLod_Covenants.CovenantCodeColumn),String)
            End Get
            Set
                Me(Me.tableLod_Covenants.CovenantCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CovBusinessCode() As String
            Get
                Return CType(Me(Me.tableLod_Covenants.CovBusinessCodeColumn),String)
            End Get
            Set
                Me(Me.tableLod_Covenants.CovBusinessCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContractId() As Integer
            Get
                ' ContractId is an Integer, so a DBNull cell throws on read, and the setter cannot
                ' store DBNull.
                Return CType(Me(Me.tableLod_Covenants.ContractIdColumn),Integer)
            End Get
            Set
                Me(Me.tableLod_Covenants.ContractIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CovenantSignedDate() As Date
            Get
                ' CovenantSignedDate and CovenantEffectiveFrom are separate Date cells. No
                ' ordering between them is checked in this class.
                Return CType(Me(Me.tableLod_Covenants.CovenantSignedDateColumn),Date)
            End Get
            Set
                Me(Me.tableLod_Covenants.CovenantSignedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CovenantEffectiveFrom() As Date
            Get
                Return CType(Me(Me.tableLod_Covenants.CovenantEffectiveFromColumn),Date)
            End Get
            Set
                Me(Me.tableLod_Covenants.CovenantEffectiveFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Branch() As String
            Get
                ' Branch is read and written as a plain String cell.
                Return CType(Me(Me.tableLod_Covenants.BranchColumn),String)
            End Get
            Set
                Me(Me.tableLod_Covenants.BranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInBy() As String
            Get
                Return CType(Me(Me.tableLod_Covenants.LastKeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLod_Covenants.LastKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInDate() As Date
            Get
                ' LastKeyInDate throws on a DBNull cell like the other Date properties without a
                ' null helper.
                Return CType(Me(Me.tableLod_Covenants.LastKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLod_Covenants.LastKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deleted() As Boolean
            Get
                ' Deleted is a stored Boolean cell, separate from the DataRow's own RowState.
                ' Setting it to True does not remove the row or mark it Deleted for DataAdapter
                ' updates.
                Return CType(Me(Me.tableLod_Covenants.DeletedColumn),Boolean)
            End Get
            Set
                ' The cell is written as a Boolean. Any reading of the flag happens outside this
                ' row class.
                Me(Me.tableLod_Covenants.DeletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Lod_HORetentionContractCalsavoRow() As Lod_HORetentionContractCalsavoRow
            Get
                ' Table.ParentRelations looks up the relation by the name
                ' fk_Lod_Covenants_ContractId. GetParentRow then returns the parent row whose key
                ' matches this row's current values, or Nothing if no parent matches, and the
                ' result is cast to the typed parent row.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fk_Lod_Covenants_ContractId")),Lod_HORetentionContractCalsavoRow)
            End Get
            Set
                ' SetParentRow copies the given parent's key values into this row's columns for
                ' that relation; passing Nothing sets those columns to DBNull. DataRow rejects a
                ' parent that does not belong to the relation's parent table.
                Me.SetParentRow(value, Me.Table.ParentRelations("fk_Lod_Covenants_ContractId"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetLod_CovenantBreakdownRows() As Lod_CovenantBreakdownRow()
            ' The relation is looked up by name on every call. If the table has no relation of
            ' that name, the test stops GetChildRows from being called with Nothing.
            If (Me.Table.ChildRelations("fk_Lod_CovenantBreakdown_CovenantCode") Is Nothing) Then
                ' New Lod_CovenantBreakdownRow(-1) {} declares an upper bound of -1, so the array
                ' has Length 0. Callers therefore always get an array they can loop over, never
                ' Nothing.
                Return New Lod_CovenantBreakdownRow(-1)  {}
            Else
                ' GetChildRows collects the rows of the child table whose relation key equals this
                ' row's key. If there are none, the array is empty. The result is cast to the
                ' typed array so that callers get Lod_CovenantBreakdownRow elements without
                ' casting each one.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_Lod_CovenantBreakdown_CovenantCode")),Lod_CovenantBreakdownRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetLod_CovenantsAdvisorRefMappingRows() As Lod_CovenantsAdvisorRefMappingRow()
            ' The same lookup and guard as GetLod_CovenantBreakdownRows, this time for the advisor
            ' mapping relation.
            If (Me.Table.ChildRelations("fk_Lod_CovenantsAdvisorRefMapping_CovenantCode") Is Nothing) Then
                ' The upper bound of -1 gives an empty array, which callers can loop over without
                ' a check for Nothing.
                Return New Lod_CovenantsAdvisorRefMappingRow(-1)  {}
            Else
                ' This returns every Lod_CovenantsAdvisorRefMappingRow linked to this row through
                ' fk_Lod_CovenantsAdvisorRefMapping_CovenantCode, cast to the typed array.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("fk_Lod_CovenantsAdvisorRefMapping_CovenantCode")),Lod_CovenantsAdvisorRefMappingRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Lod_CovenantBreakdownRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This typed owning table supplies the column objects and the ParentRelations lookup for
        ''' the Lod_CovenantsRow property.
        ''' </summary>
        Private tableLod_CovenantBreakdown As Lod_CovenantBreakdownDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties this row class to Lod_CovenantBreakdownDataTable; a builder from any
            ' other table type makes it throw.
            Me.tableLod_CovenantBreakdown = CType(Me.Table,Lod_CovenantBreakdownDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CovenantCode() As String
            Get
                Return CType(Me(Me.tableLod_CovenantBreakdown.CovenantCodeColumn),String)
            End Get
            Set
                Me(Me.tableLod_CovenantBreakdown.CovenantCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Level() As Short
            Get
                ' Level is a Short, so it holds whole numbers from -32768 to 32767, and the
                ' setter's Short parameter keeps callers within that range.
                Return CType(Me(Me.tableLod_CovenantBreakdown.LevelColumn),Short)
            End Get
            Set
                Me(Me.tableLod_CovenantBreakdown.LevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentCode() As String
            Get
                Return CType(Me(Me.tableLod_CovenantBreakdown.AgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableLod_CovenantBreakdown.AgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Commission() As Decimal
            Get
                ' Commission is a Decimal, so an amount such as 0.10 is stored exactly and adding
                ' rows does not bring in binary rounding.
                Return CType(Me(Me.tableLod_CovenantBreakdown.CommissionColumn),Decimal)
            End Get
            Set
                Me(Me.tableLod_CovenantBreakdown.CommissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveDate() As Date
            Get
                ' EffectiveDate here has no Try and no IsNull helper, so a DBNull cell throws
                ' InvalidCastException.
                Return CType(Me(Me.tableLod_CovenantBreakdown.EffectiveDateColumn),Date)
            End Get
            Set
                Me(Me.tableLod_CovenantBreakdown.EffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLod_CovenantBreakdown.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLod_CovenantBreakdown.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' KeyInBy is a plain String cell, read and written the same way as in the other
                ' row classes.
                Return CType(Me(Me.tableLod_CovenantBreakdown.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLod_CovenantBreakdown.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Lod_CovenantsRow() As Lod_CovenantsRow
            Get
                ' This navigates to the owning Lod_CovenantsRow through
                ' fk_Lod_CovenantBreakdown_CovenantCode, the same relation whose child side
                ' Lod_CovenantsRow.GetLod_CovenantBreakdownRows reads. It returns Nothing when no
                ' covenant row matches.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fk_Lod_CovenantBreakdown_CovenantCode")),Lod_CovenantsRow)
            End Get
            Set
                ' Assigning a covenant row copies its key into this row's relation columns, which
                ' re-links the breakdown to that covenant; assigning Nothing clears them to
                ' DBNull.
                Me.SetParentRow(value, Me.Table.ParentRelations("fk_Lod_CovenantBreakdown_CovenantCode"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Lod_CovenantsAdvisorRefMappingRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This typed owning table supplies the column objects and the relation lookup for the
        ''' Lod_CovenantsRow property.
        ''' </summary>
        Private tableLod_CovenantsAdvisorRefMapping As Lod_CovenantsAdvisorRefMappingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast succeeds only when the row is built for a
            ' Lod_CovenantsAdvisorRefMappingDataTable.
            Me.tableLod_CovenantsAdvisorRefMapping = CType(Me.Table,Lod_CovenantsAdvisorRefMappingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentCode() As String
            Get
                ' AgentCode and CovenantCode are the only stored columns of this mapping row. Both
                ' throw on a DBNull cell.
                Return CType(Me(Me.tableLod_CovenantsAdvisorRefMapping.AgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableLod_CovenantsAdvisorRefMapping.AgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CovenantCode() As String
            Get
                Return CType(Me(Me.tableLod_CovenantsAdvisorRefMapping.CovenantCodeColumn),String)
            End Get
            Set
                Me(Me.tableLod_CovenantsAdvisorRefMapping.CovenantCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Lod_CovenantsRow() As Lod_CovenantsRow
            Get
                ' The lookup uses fk_Lod_CovenantsAdvisorRefMapping_CovenantCode, the relation
                ' Lod_CovenantsRow.GetLod_CovenantsAdvisorRefMappingRows walks in the other
                ' direction, and returns Nothing when no parent matches.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("fk_Lod_CovenantsAdvisorRefMapping_CovenantCode")),Lod_CovenantsRow)
            End Get
            Set
                ' SetParentRow overwrites this row's relation columns with the parent's key
                ' values, or with DBNull when value is Nothing.
                Me.SetParentRow(value, Me.Table.ParentRelations("fk_Lod_CovenantsAdvisorRefMapping_CovenantCode"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Lod_HORetentionContractCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This typed owning table is set once in the constructor and used by every property below
        ''' to find its column.
        ''' </summary>
        Private tableLod_HORetentionContractCalsavo As Lod_HORetentionContractCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties this row class to Lod_HORetentionContractCalsavoDataTable.
            ' Lod_CovenantsRow reaches rows of this type as its parent through
            ' fk_Lod_Covenants_ContractId.
            Me.tableLod_HORetentionContractCalsavo = CType(Me.Table,Lod_HORetentionContractCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContractId() As Integer
            Get
                ' ContractId is an Integer and throws on a DBNull cell. Changing it can change
                ' which Lod_CovenantsRow children the relation matches, according to the key
                ' columns the relation uses.
                Return CType(Me(Me.tableLod_HORetentionContractCalsavo.ContractIdColumn),Integer)
            End Get
            Set
                Me(Me.tableLod_HORetentionContractCalsavo.ContractIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HORetention() As Decimal
            Get
                ' HORetention is a Decimal, stored exactly; a DBNull cell throws
                ' InvalidCastException from the cast.
                Return CType(Me(Me.tableLod_HORetentionContractCalsavo.HORetentionColumn),Decimal)
            End Get
            Set
                Me(Me.tableLod_HORetentionContractCalsavo.HORetentionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecipientComm() As Decimal
            Get
                ' RecipientComm is also a Decimal. No rule linking it to HORetention is checked in
                ' this row.
                Return CType(Me(Me.tableLod_HORetentionContractCalsavo.RecipientCommColumn),Decimal)
            End Get
            Set
                Me(Me.tableLod_HORetentionContractCalsavo.RecipientCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInBy() As String
            Get
                ' LastKeyInBy is a plain String cell with no checks beyond the column's own.
                Return CType(Me(Me.tableLod_HORetentionContractCalsavo.LastKeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLod_HORetentionContractCalsavo.LastKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInDate() As Date
            Get
                ' A DBNull LastKeyInDate makes the Date cast throw, because this row has no
                ' null-test helper for the column.
                Return CType(Me(Me.tableLod_HORetentionContractCalsavo.LastKeyInDateColumn),Date)
            End Get
            Set
                ' The setter takes a Date value, so it cannot clear the cell to DBNull.
                Me(Me.tableLod_HORetentionContractCalsavo.LastKeyInDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
