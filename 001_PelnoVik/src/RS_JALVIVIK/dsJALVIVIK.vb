Namespace RS_JALVIVIK
    
    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    Partial Public Class dsJALVIVIK
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaDORDAVIOPriceUploadCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOPriceUploadCalsavoRow)
            
            ''' <summary>
            ''' Builds an empty table whose rows are always aaDORDAVIOPriceUploadCalsavoRow, because
            ''' the two overrides below replace the base row factory. No columns, keys or
            ''' constraints are added here.
            ''' </summary>
            Public Sub New()
                MyBase.New
                ' The name is the key under which a containing DataSet finds the table, as in
                ' Tables("aaDORDAVIOPriceUploadCalsavo"). Renaming it breaks every lookup by that
                ' name.
                Me.TableName = "aaDORDAVIOPriceUploadCalsavo"
            End Sub
            
            ''' <summary>
            ''' Indexes by zero-based position into Rows. An index below zero, or at or past
            ''' Rows.Count, throws instead of returning Nothing. With three rows, only 0 to 2 are
            ''' valid.
            ''' </summary>
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOPriceUploadCalsavoRow
                Get
                    ' The cast does not fail for rows made by NewRow, since NewRowFromBuilder
                    ' below always returns this row type.
                    Return CType(Me.Rows(index),aaDORDAVIOPriceUploadCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.NewRow calls this hook with a builder that the table owns. Returning the
            ''' typed row here is what lets Item and the typed enumeration of TypedTableBase cast
            ''' without error.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOPriceUploadCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the row type to the base table. It names the same class that
            ''' NewRowFromBuilder creates, so the type the table reports and the type it builds stay
            ''' the same.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOPriceUploadCalsavoRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaDORDAVIOPriceUploadCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The constructor is Friend, so code outside the assembly cannot build a row directly.
            ''' Rows come from the table through NewRow, which supplies the DataRowBuilder that ties
            ''' each row to its table.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class BoAAASODEODCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAASODEODCalsavoRow)
            
            ''' <summary>
            ''' Follows the same pattern as the price-upload table: the constructor only sets the
            ''' name, so the table starts with no columns.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "BoAAASODEODCalsavo"
            End Sub
            
            ''' <summary>
            ''' On an empty table, even Item(0) throws, because Rows holds nothing to cast.
            ''' </summary>
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAASODEODCalsavoRow
                Get
                    Return CType(Me.Rows(index),BoAAASODEODCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Each NewRow on this table passes through here, so every row built by the table is a
            ''' BoAAASODEODCalsavoRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New BoAAASODEODCalsavoRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(BoAAASODEODCalsavoRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class BoAAASODEODCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The builder goes straight to the base DataRow, which binds the row to the table that
            ''' created it. The row adds no members of its own.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class BoAAASODEODProcessTypeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAASODEODProcessTypeCalsavoRow)
            
            Public Sub New()
                MyBase.New
                ' This name is how the table is found in a DataSet's Tables collection, and it has
                ' to stay distinct from the other table names there.
                Me.TableName = "BoAAASODEODProcessTypeCalsavo"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAASODEODProcessTypeCalsavoRow
                Get
                    ' Rows(index) yields a base DataRow, and CType narrows it to the typed row. If
                    ' a row of another type were present, the cast would throw
                    ' InvalidCastException.
                    Return CType(Me.Rows(index),BoAAASODEODProcessTypeCalsavoRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New BoAAASODEODProcessTypeCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' GetRowType and NewRowFromBuilder must name the same class. Changing one without the
            ''' other leaves the table reporting one type while building another.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(BoAAASODEODProcessTypeCalsavoRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class BoAAASODEODProcessTypeCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' This constructor cannot be called from outside the assembly. The only shown way to
            ''' get this row is through the table's NewRowFromBuilder.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pBoAAASODEODAdHocCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoAAASODEODAdHocCalsavoRow)
            
            ''' <summary>
            ''' Creates the table under the name pBoAAASODEODAdHocCalsavo, with no columns defined
            ''' in this class.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "pBoAAASODEODAdHocCalsavo"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAASODEODAdHocCalsavoRow
                Get
                    ' For example, after two calls to Rows.Add(NewRow()), Item(1) returns the
                    ' second row already typed, and Item(2) throws.
                    Return CType(Me.Rows(index),pBoAAASODEODAdHocCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Overriding this hook is what makes NewRow return pBoAAASODEODAdHocCalsavoRow instead
            ''' of a plain DataRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pBoAAASODEODAdHocCalsavoRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pBoAAASODEODAdHocCalsavoRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pBoAAASODEODAdHocCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The constructor only passes the builder on to DataRow, so the row has nothing beyond
            ''' the base members.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class sp_GetCycleScriptListByCycleRootScriptIDDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetCycleScriptListByCycleRootScriptIDRow)
            
            Public Sub New()
                MyBase.New
                ' The name string is used as TableName exactly as written. Nothing in this class
                ' runs a query against a database.
                Me.TableName = "sp_GetCycleScriptListByCycleRootScriptID"
            End Sub
            
            ''' <summary>
            ''' This default property lets callers write table(i) instead of casting table.Rows(i)
            ''' themselves.
            ''' </summary>
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetCycleScriptListByCycleRootScriptIDRow
                Get
                    Return CType(Me.Rows(index),sp_GetCycleScriptListByCycleRootScriptIDRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Runs once for every row the table creates, whether through NewRow or through
            ''' loading.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_GetCycleScriptListByCycleRootScriptIDRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GetCycleScriptListByCycleRootScriptIDRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_GetCycleScriptListByCycleRootScriptIDRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Only the owning table's builder reaches this constructor, so a row of this type
            ''' always belongs to a sp_GetCycleScriptListByCycleRootScriptID table.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class sp_SYSAdvanceRollTBCheckDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_SYSAdvanceRollTBCheckRow)
            
            Public Sub New()
                MyBase.New
                ' Like the other five tables, this constructor sets only the name and leaves the
                ' column list empty.
                Me.TableName = "sp_SYSAdvanceRollTBCheck"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_SYSAdvanceRollTBCheckRow
                Get
                    ' Positions are zero-based and follow the current order of Rows, so removing a
                    ' row shifts the index of every row after it down by one.
                    Return CType(Me.Rows(index),sp_SYSAdvanceRollTBCheckRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Keeps the row factory matched to GetRowType below, so that both refer to
            ''' sp_SYSAdvanceRollTBCheckRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_SYSAdvanceRollTBCheckRow(builder)
            End Function
            
            ''' <summary>
            ''' The returned Type has to be the same class the factory above builds, or typed row
            ''' access no longer lines up with the rows in the table.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_SYSAdvanceRollTBCheckRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_SYSAdvanceRollTBCheckRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Only forwards the builder to DataRow. The class defines no fields or accessors
            ''' beyond the base members.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
    End Class
End Namespace
