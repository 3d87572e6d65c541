' Holds strongly typed DataRow classes nested in the dsCALSAVOGeneral DataSet, one class per
' table, each giving named, typed access to that table's columns. A row is built by its table
' through a DataRowBuilder; its constructor caches the owning table, cast to the matching typed
' DataTable, and every accessor then indexes the row by that table's DataColumn objects and casts
' the stored Object to the property type. Most getters read the column with no DBNull check, so a
' DBNull there surfaces as an InvalidCastException. Columns that can hold DBNull get IsXNull and
' SetXNull helpers, and their getters turn the cast failure into a StrongTypingException.
Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class paaDORDAVIORptTypeSelectByAssociateByRptTypeRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Tests the Description column of this row for DBNull through DataRow.IsNull, so a
            ''' caller can check for a missing value without reading and casting it. The two
            ''' attributes make the debugger step over this member and mark it as produced by the
            ''' typed-dataset generator, as on every member below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDescriptionNull() As Boolean
                ' Passing the DataColumn object from the typed table, rather than a column name,
                ' skips a name lookup on every call.
                Return Me.IsNull(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.DescriptionColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in the Description column, after which IsDescriptionNull returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDescriptionNull()
                ' Convert.DBNull is the same singleton as DBNull.Value. Writing it through the row
                ' indexer raises the table's ColumnChanging and ColumnChanged events like any
                ' other assignment.
                Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.DescriptionColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Same DBNull test as IsDescriptionNull, applied to the TableName column of this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTableNameNull() As Boolean
                ' Reads the TableNameColumn object from the row's table field, so the result
                ' always refers to the table this row belongs to.
                Return Me.IsNull(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.TableNameColumn)
            End Function
            
            ''' <summary>
            ''' Clears TableName to DBNull; IsTableNameNull then reports True until a string is
            ''' written back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTableNameNull()
                ' Goes through the row indexer, so the change is tracked in the row's current
                ' version and raises column-change events.
                Me(Me.tablepaaDORDAVIORptTypeSelectByAssociateByRptType.TableNameColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDORDAVIORptWizardTemplateSaveRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Owning table, cast once in the constructor. Every property of this row takes its
            ''' DataColumn objects from it, so it must be set before any accessor runs.
            ''' </summary>
            Private tableaaDORDAVIORptWizardTemplateSave As aaDORDAVIORptWizardTemplateSaveDataTable
            
            ''' <summary>
            ''' Friend, so only code in this assembly can call it. Rows arrive here with a
            ''' DataRowBuilder, which only the DataTable row-creation machinery supplies, so a row
            ''' never exists apart from its table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor attaches the row to its table first; Me.Table, used on the
                ' next statement, is only meaningful after that.
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the builder belongs to any table other
                ' than aaDORDAVIORptWizardTemplateSaveDataTable. This ties each row to its own table
                ' type.
                Me.tableaaDORDAVIORptWizardTemplateSave = CType(Me.Table,aaDORDAVIORptWizardTemplateSaveDataTable)
            End Sub
            
            ''' <summary>
            ''' String accessor for vaRptName. The getter has no DBNull guard: a DBNull in this
            ''' column makes CType throw a plain InvalidCastException, unlike File further down,
            ''' which rewraps the failure.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaRptName() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.vaRptNameColumn),String)
                End Get
                Set
                    ' The indexer checks the value against the column's DataType before storing
                    ' it, and it fires the column-change events.
                    Me(Me.tableaaDORDAVIORptWizardTemplateSave.vaRptNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for qRptType, with the same unguarded cast as vaRptName. A DBNull
            ''' read here fails with InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptType() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.qRptTypeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptWizardTemplateSave.qRptTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for vaRptTitle. Reading it assumes the column is never DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaRptTitle() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.vaRptTitleColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptWizardTemplateSave.vaRptTitleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for nvTableName. It is a different column from TableName in the
            ''' RptTypeSelect row; only that other row offers a null test.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property nvTableName() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvTableNameColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvTableNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for nvProcedure, read without a null check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property nvProcedure() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvProcedureColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvProcedureColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for nvDisplay. The setter stores whatever string is passed,
            ''' including an empty one, with no trimming or validation.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property nvDisplay() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvDisplayColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvDisplayColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for nvLink, with an unguarded cast on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property nvLink() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvLinkColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvLinkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for nvParam; a DBNull value throws InvalidCastException on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property nvParam() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvParamColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvParamColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for nvOperator. The value is stored and returned as is, and nothing
            ''' here interprets it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property nvOperator() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvOperatorColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvOperatorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for nvVal, with the same unguarded read as the neighbouring columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property nvVal() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvValColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptWizardTemplateSave.nvValColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' File is the one column in this row that may hold DBNull. The getter wraps its cast
            ''' so that, after SetFileNull for example, reading File throws a StrongTypingException
            ''' naming column 'File' and table 'aaDORDAVIORptWizardTemplateSave', with the original
            ''' InvalidCastException as its inner exception. Call IsFileNull first to avoid the
            ''' exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property File() As String
                Get
                    Try 
                        Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.FileColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Keeps the caught exception as InnerException, so the underlying cast
                        ' failure stays visible to whoever handles the StrongTypingException.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'File' in table 'aaDORDAVIORptWizardTemplateSave' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter takes any string. To store DBNull, use SetFileNull instead of
                    ' assigning here.
                    Me(Me.tableaaDORDAVIORptWizardTemplateSave.FileColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for EditorList. It is stored as a single string, and nothing in this
            ''' class splits or parses it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EditorList() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.EditorListColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptWizardTemplateSave.EditorListColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for ViewerList, stored and returned as one string with no null
            ''' guard.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ViewerList() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.ViewerListColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptWizardTemplateSave.ViewerListColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for UDParamList, read with an unguarded cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UDParamList() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.UDParamListColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptWizardTemplateSave.UDParamListColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for UDParamControl; a DBNull read fails with InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UDParamControl() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.UDParamControlColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptWizardTemplateSave.UDParamControlColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for UDParamDefVal. The value is kept as text, and no conversion to
            ''' other types happens here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UDParamDefVal() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.UDParamDefValColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptWizardTemplateSave.UDParamDefValColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for UDParamTag, with the same unguarded read as the other UDParam
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UDParamTag() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.UDParamTagColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptWizardTemplateSave.UDParamTagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date is a value type and cannot hold DBNull, so CType throws InvalidCastException
            ''' when this column is DBNull. No null test for it is provided in this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property dtCreateOn() As Date
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.dtCreateOnColumn),Date)
                End Get
                Set
                    ' The Date is boxed on assignment and stored in the row as an Object.
                    Me(Me.tableaaDORDAVIORptWizardTemplateSave.dtCreateOnColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for CreateBy, read without a null guard.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CreateBy() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.CreateByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptWizardTemplateSave.CreateByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same rules as dtCreateOn: a DBNull value cannot be returned as a Date and fails the
            ''' cast. Nothing here keeps dtLastModified in any order relative to dtCreateOn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property dtLastModified() As Date
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptWizardTemplateSave.dtLastModifiedColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptWizardTemplateSave.dtLastModifiedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' True when File holds DBNull. Checking this first is how callers avoid the
            ''' StrongTypingException from the File getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFileNull() As Boolean
                Return Me.IsNull(Me.tableaaDORDAVIORptWizardTemplateSave.FileColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into File. Afterwards IsFileNull returns True and reading File throws
            ''' StrongTypingException until a string is assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFileNull()
                Me(Me.tableaaDORDAVIORptWizardTemplateSave.FileColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDORDAVIORptDataDependencyListRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Owning table, set in the constructor. Both accessors of this row depend on it.
            ''' </summary>
            Private tableaaDORDAVIORptDataDependencyList As aaDORDAVIORptDataDependencyListDataTable
            
            ''' <summary>
            ''' Friend constructor, reached only through a DataRowBuilder from this row's table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' Base construction attaches the row to its table before Me.Table is read.
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the builder belongs to any table other
                ' than aaDORDAVIORptDataDependencyListDataTable.
                Me.tableaaDORDAVIORptDataDependencyList = CType(Me.Table,aaDORDAVIORptDataDependencyListDataTable)
            End Sub
            
            ''' <summary>
            ''' String accessor for qRptName. A DBNull value makes the getter throw
            ''' InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptName() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptDataDependencyList.qRptNameColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptDataDependencyList.qRptNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for sp_Name, with the same unguarded read. Together with qRptName it
            ''' forms a two-column row with no null helpers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property sp_Name() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptDataDependencyList.sp_NameColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptDataDependencyList.sp_NameColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDORDAVIOPriceChangeLimitCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Owning table, cast once in the constructor and used by every accessor of this row.
            ''' </summary>
            Private tableaaDORDAVIOPriceChangeLimitCalsavo As aaDORDAVIOPriceChangeLimitCalsavoDataTable
            
            ''' <summary>
            ''' Friend constructor, called with a DataRowBuilder during row creation by the owning
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Ties the row to aaDORDAVIOPriceChangeLimitCalsavoDataTable. Any other table type fails
                ' this cast.
                Me.tableaaDORDAVIOPriceChangeLimitCalsavo = CType(Me.Table,aaDORDAVIOPriceChangeLimitCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' String accessor for LimitType, read with no DBNull guard.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LimitType() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOPriceChangeLimitCalsavo.LimitTypeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOPriceChangeLimitCalsavo.LimitTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for ABFCorpEvent; reading DBNull throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ABFCorpEvent() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOPriceChangeLimitCalsavo.ABFCorpEventColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOPriceChangeLimitCalsavo.ABFCorpEventColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double accessor. CType unboxes the stored Double, so a column holding 12.5 returns
            ''' 12.5. DBNull cannot become a Double and fails the cast, and no IsNull helper exists
            ''' for this column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LimitPercentage() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOPriceChangeLimitCalsavo.LimitPercentageColumn),Double)
                End Get
                Set
                    ' The Double is boxed on assignment and checked by the indexer against the
                    ' column's DataType.
                    Me(Me.tableaaDORDAVIOPriceChangeLimitCalsavo.LimitPercentageColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date accessor; like every Date property here, a DBNull value throws
            ''' InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableaaDORDAVIOPriceChangeLimitCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOPriceChangeLimitCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for KeyInBy, read with an unguarded cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOPriceChangeLimitCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOPriceChangeLimitCalsavo.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class _CollateParamRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Owning table, cast in the constructor and used by the four accessors of this row.
            ''' </summary>
            Private table_CollateParam As _CollateParamDataTable
            
            ''' <summary>
            ''' Friend constructor, reached only through a DataRowBuilder from
            ''' _CollateParamDataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' Attaches the row to its table so that Me.Table is set for the cast below.
                MyBase.New(rb)
                ' Fails with InvalidCastException if the row's table is not a
                ' _CollateParamDataTable.
                Me.table_CollateParam = CType(Me.Table,_CollateParamDataTable)
            End Sub
            
            ''' <summary>
            ''' Integer accessor. CType unboxes the stored value, so a column holding 7 returns 7.
            ''' DBNull cannot become an Integer and throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Task_ID() As Integer
                Get
                    Return CType(Me(Me.table_CollateParam.Task_IDColumn),Integer)
                End Get
                Set
                    Me(Me.table_CollateParam.Task_IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Report_ID is a String here even though Task_ID is an Integer. It is read with no
            ''' null guard.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Report_ID() As String
                Get
                    Return CType(Me(Me.table_CollateParam.Report_IDColumn),String)
                End Get
                Set
                    Me(Me.table_CollateParam.Report_IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for Parameter in this table. It is a different DataColumn from the
            ''' Parameter column of _CollateParamSettingRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Parameter() As String
                Get
                    Return CType(Me(Me.table_CollateParam.ParameterColumn),String)
                End Get
                Set
                    Me(Me.table_CollateParam.ParameterColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer accessor for Sequence. Nothing in this row enforces uniqueness or ordering
            ''' of the values; that is left to the table or the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Sequence() As Integer
                Get
                    Return CType(Me(Me.table_CollateParam.SequenceColumn),Integer)
                End Get
                Set
                    Me(Me.table_CollateParam.SequenceColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class _CollateParamSettingRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Owning table, cast in the constructor and used by every accessor of this row.
            ''' </summary>
            Private table_CollateParamSetting As _CollateParamSettingDataTable
            
            ''' <summary>
            ''' Friend constructor, called with a DataRowBuilder from _CollateParamSettingDataTable
            ''' during row creation.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor binds the row to its table before the typed cast reads
                ' Me.Table.
                MyBase.New(rb)
                ' Throws InvalidCastException if the row's table is not a
                ' _CollateParamSettingDataTable.
                Me.table_CollateParamSetting = CType(Me.Table,_CollateParamSettingDataTable)
            End Sub
            
            ''' <summary>
            ''' String accessor for User_ID, read with no DBNull guard.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property User_ID() As String
                Get
                    Return CType(Me(Me.table_CollateParamSetting.User_IDColumn),String)
                End Get
                Set
                    Me(Me.table_CollateParamSetting.User_IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer accessor read from this table's own Task_IDColumn. Nothing in these
            ''' accessors keeps it in step with the Task_ID column of _CollateParamRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Task_ID() As Integer
                Get
                    Return CType(Me(Me.table_CollateParamSetting.Task_IDColumn),Integer)
                End Get
                Set
                    Me(Me.table_CollateParamSetting.Task_IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for TaskName; a DBNull value throws InvalidCastException on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaskName() As String
                Get
                    Return CType(Me(Me.table_CollateParamSetting.TaskNameColumn),String)
                End Get
                Set
                    Me(Me.table_CollateParamSetting.TaskNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for Parameter, stored as plain text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Parameter() As String
                Get
                    Return CType(Me(Me.table_CollateParamSetting.ParameterColumn),String)
                End Get
                Set
                    Me(Me.table_CollateParamSetting.ParameterColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for the column named Type. It returns the stored text, which nothing
            ''' here maps to a .NET type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Type() As String
                Get
                    Return CType(Me(Me.table_CollateParamSetting.TypeColumn),String)
                End Get
                Set
                    Me(Me.table_CollateParamSetting.TypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for SubSearchInfo, with the same unguarded cast as the other
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SubSearchInfo() As String
                Get
                    Return CType(Me(Me.table_CollateParamSetting.SubSearchInfoColumn),String)
                End Get
                Set
                    Me(Me.table_CollateParamSetting.SubSearchInfoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for DefValue. The value is kept as a string whatever it represents,
            ''' and no conversion happens here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DefValue() As String
                Get
                    Return CType(Me(Me.table_CollateParamSetting.DefValueColumn),String)
                End Get
                Set
                    Me(Me.table_CollateParamSetting.DefValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for ArrCaption, stored and returned as a single string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ArrCaption() As String
                Get
                    Return CType(Me(Me.table_CollateParamSetting.ArrCaptionColumn),String)
                End Get
                Set
                    Me(Me.table_CollateParamSetting.ArrCaptionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for MailGroup, read with no null guard.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MailGroup() As String
                Get
                    Return CType(Me(Me.table_CollateParamSetting.MailGroupColumn),String)
                End Get
                Set
                    Me(Me.table_CollateParamSetting.MailGroupColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_CollateParamInsertUpdateRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Owning table, set in the constructor. This row declares no typed column accessors,
            ''' so its values are reachable only through the base DataRow indexer.
            ''' </summary>
            Private tablesp_CollateParamInsertUpdate As sp_CollateParamInsertUpdateDataTable
            
            ''' <summary>
            ''' Friend constructor, reached only through a DataRowBuilder from
            ''' sp_CollateParamInsertUpdateDataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' Binds the row to its table before the cast reads Me.Table.
                MyBase.New(rb)
                ' Fails with InvalidCastException for any other table type.
                Me.tablesp_CollateParamInsertUpdate = CType(Me.Table,sp_CollateParamInsertUpdateDataTable)
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaDORDAVIOSqlEnqCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Friend constructor. It fills the tableaaDORDAVIOSqlEnqCalsavo field, which every
            ''' accessor below reads its columns from.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' Attaches the row to its table so that Me.Table is available for the typed cast.
                MyBase.New(rb)
                ' Throws InvalidCastException if the row belongs to any table other than
                ' aaDORDAVIOSqlEnqCalsavoDataTable.
                Me.tableaaDORDAVIOSqlEnqCalsavo = CType(Me.Table,aaDORDAVIOSqlEnqCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' String accessor for qEnqScriptID, read with an unguarded cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEnqScriptID() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSqlEnqCalsavo.qEnqScriptIDColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSqlEnqCalsavo.qEnqScriptIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for Description in this table, separate from the Description column
            ''' that has a null test in the RptTypeSelect row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSqlEnqCalsavo.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSqlEnqCalsavo.DescriptionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for EnqSelect. The text is stored and returned as is, and nothing
            ''' here runs or checks it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EnqSelect() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSqlEnqCalsavo.EnqSelectColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSqlEnqCalsavo.EnqSelectColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for EnqCondition, with the same unguarded read; a DBNull value
            ''' throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EnqCondition() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSqlEnqCalsavo.EnqConditionColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSqlEnqCalsavo.EnqConditionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date accessor; a DBNull value cannot become a Date and the cast throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSqlEnqCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSqlEnqCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for KeyInBy in this table, read without a null check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSqlEnqCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSqlEnqCalsavo.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Byte-array accessor for a column that may hold DBNull. The getter turns the cast
            ''' failure into a StrongTypingException that names column 'PivotGridLayout', so callers
            ''' test IsPivotGridLayoutNull first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PivotGridLayout() As Byte()
                Get
                    Try 
                        Return CType(Me(Me.tableaaDORDAVIOSqlEnqCalsavo.PivotGridLayoutColumn),Byte())
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PivotGridLayout' in table 'aaDORDAVIOSqlEnqCalsavo' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The array is assigned to the column through the indexer; a Nothing passed
                    ' here is not turned into DBNull by this code.
                    Me(Me.tableaaDORDAVIOSqlEnqCalsavo.PivotGridLayoutColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for StoreProcParams. As with File, a DBNull read becomes a
            ''' StrongTypingException that keeps the InvalidCastException as its inner exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StoreProcParams() As String
                Get
                    Try 
                        Return CType(Me(Me.tableaaDORDAVIOSqlEnqCalsavo.StoreProcParamsColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StoreProcParams' in table 'aaDORDAVIOSqlEnqCalsavo' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSqlEnqCalsavo.StoreProcParamsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' True when PivotGridLayout holds DBNull, which lets callers skip the getter's
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPivotGridLayoutNull() As Boolean
                Return Me.IsNull(Me.tableaaDORDAVIOSqlEnqCalsavo.PivotGridLayoutColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
