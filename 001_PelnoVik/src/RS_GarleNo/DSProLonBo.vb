Namespace RS_GarleNo

    '''<summary>
    '''Typed DataSet DSProLonBo (back-office loans): the tables the services pass, with the columns that the program reads by name.
    '''</summary>
    Partial Public Class DSProLonBo
        Inherits Global.System.Data.DataSet

        Partial Public Class BoLonApplicationCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoLonApplicationCalsavoRow)

            ''' <summary>
            ''' The base constructor yields a table with no columns and no rows. The name set next
            ''' is the key that DataSet lookups such as Tables("BoLonApplicationCalsavo") and Merge
            ''' use to match this table, so renaming it breaks any code that addresses the table by
            ''' that string.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "BoLonApplicationCalsavo"
            End Sub


            ''' <summary>
            ''' DataTable.Clone and Copy call this to get the empty table they then fill with the
            ''' schema and, for Copy, the rows. Returning the typed class lets a clone be cast back
            ''' to BoLonApplicationCalsavoDataTable rather than staying a plain DataTable.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New BoLonApplicationCalsavoDataTable()
            End Function

            ''' <summary>
            ''' NewRow goes through this factory, so each row it hands out is a
            ''' BoLonApplicationCalsavoRow. TypedTableBase enumerates rows by casting them to that
            ''' type, and the cast would fail if a plain DataRow came back here.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New BoLonApplicationCalsavoRow(builder)
            End Function

            ''' <summary>
            ''' The base class uses this type when it needs the row class without building a row,
            ''' for example when sizing arrays of rows. It must name the same class that
            ''' NewRowFromBuilder creates.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(BoLonApplicationCalsavoRow)
            End Function
        End Class

        Partial Public Class BoLonApplicationCalsavoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend access keeps code outside this assembly from making rows directly. Rows come
            ''' from the table's NewRow, whose builder ties each row to its table.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class BoLonApplicationMstCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoLonApplicationMstCalsavoRow)

            ''' <summary>
            ''' This follows the same pattern with the name "BoLonApplicationMstCalsavo". A DataSet
            ''' refuses a second table with the same name and namespace, so each typed table here
            ''' sets a distinct name.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "BoLonApplicationMstCalsavo"
            End Sub


            ''' <summary>
            ''' This returns a new, empty instance of this class, which the caller fills with copied
            ''' columns and constraints.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New BoLonApplicationMstCalsavoDataTable()
            End Function

            ''' <summary>
            ''' The builder binds the new row to this table instance. Adding that row to another
            ''' table throws an ArgumentException, so rows move between tables through ImportRow or
            ''' Merge.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New BoLonApplicationMstCalsavoRow(builder)
            End Function

            ''' <summary>
            ''' This must agree with the type created just above, BoLonApplicationMstCalsavoRow.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(BoLonApplicationMstCalsavoRow)
            End Function
        End Class

        Partial Public Class BoLonApplicationMstCalsavoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' The constructor only forwards the builder, so the row stores its values in this
            ''' table's columns and is reached by column name.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class BoLonBorrowerCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoLonBorrowerCalsavoRow)

            ''' <summary>
            ''' This sets the name "BoLonBorrowerCalsavo", which must match the source table name
            ''' when a fill or merge targets this table by name.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "BoLonBorrowerCalsavo"
            End Sub


            ''' <summary>
            ''' This override lets Clone and Copy of the borrower table keep the typed class.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New BoLonBorrowerCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Every row produced for this table is a BoLonBorrowerCalsavoRow, which keeps the
            ''' typed enumeration of TypedTableBase valid.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New BoLonBorrowerCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(BoLonBorrowerCalsavoRow)
            End Function
        End Class

        Partial Public Class BoLonBorrowerCalsavoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' This constructor is reached only through the table's row factory.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class BoLonCollateralMstDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoLonCollateralMstRow)

            ''' <summary>
            ''' This sets the name "BoLonCollateralMst". Unlike most of its siblings, the name lacks
            ''' the Calsavo suffix, and it must be used exactly as written.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "BoLonCollateralMst"
            End Sub


            ''' <summary>
            ''' A clone of this table is again a BoLonCollateralMstDataTable.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New BoLonCollateralMstDataTable()
            End Function

            ''' <summary>
            ''' NewRow on this table returns BoLonCollateralMstRow objects through this factory.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New BoLonCollateralMstRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(BoLonCollateralMstRow)
            End Function
        End Class

        Partial Public Class BoLonCollateralMstRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class BoLonSecAgentCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoLonSecAgentCalsavoRow)

            ''' <summary>
            ''' This sets the name "BoLonSecAgentCalsavo", the key that name-based DataSet lookups
            ''' use.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "BoLonSecAgentCalsavo"
            End Sub


            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New BoLonSecAgentCalsavoDataTable()
            End Function

            ''' <summary>
            ''' Rows created here stay bound to this table until they are added to it or discarded.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New BoLonSecAgentCalsavoRow(builder)
            End Function

            ''' <summary>
            ''' This reports BoLonSecAgentCalsavoRow, matching the factory above.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(BoLonSecAgentCalsavoRow)
            End Function
        End Class

        Partial Public Class BoLonSecAgentCalsavoRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class pvBoLonApplicationMstCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvBoLonApplicationMstCalsavoRow)

            ''' <summary>
            ''' The name keeps its lowercase "pv" prefix, and DataSet name lookups are
            ''' case-sensitive when two tables differ only in case.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "pvBoLonApplicationMstCalsavo"
            End Sub


            ''' <summary>
            ''' Copy and Clone of this table return the typed class.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pvBoLonApplicationMstCalsavoDataTable()
            End Function

            ''' <summary>
            ''' This factory produces pvBoLonApplicationMstCalsavoRow objects for NewRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pvBoLonApplicationMstCalsavoRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pvBoLonApplicationMstCalsavoRow)
            End Function
        End Class

        Partial Public Class pvBoLonApplicationMstCalsavoRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class pvGetLoanAppDataForApprovalDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvGetLoanAppDataForApprovalRow)

            ''' <summary>
            ''' This sets the name "pvGetLoanAppDataForApproval", which has to match whatever source
            ''' name the table is filled or merged under.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "pvGetLoanAppDataForApproval"
            End Sub


            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pvGetLoanAppDataForApprovalDataTable()
            End Function

            ''' <summary>
            ''' Each row made for this table is a pvGetLoanAppDataForApprovalRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pvGetLoanAppDataForApprovalRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pvGetLoanAppDataForApprovalRow)
            End Function
        End Class

        Partial Public Class pvGetLoanAppDataForApprovalRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class spGenLoanProjScheduleDataTable
            Inherits Global.System.Data.TypedTableBase(Of spGenLoanProjScheduleRow)

            ''' <summary>
            ''' This sets the name "spGenLoanProjSchedule", the same string that name-based lookups
            ''' of this table must use.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "spGenLoanProjSchedule"
            End Sub


            ''' <summary>
            ''' A clone of this table keeps the spGenLoanProjScheduleDataTable type.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spGenLoanProjScheduleDataTable()
            End Function

            ''' <summary>
            ''' NewRow on this table goes through this factory and yields spGenLoanProjScheduleRow
            ''' objects.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spGenLoanProjScheduleRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spGenLoanProjScheduleRow)
            End Function
        End Class

        Partial Public Class spGenLoanProjScheduleRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class spLonAgingAnalysisDataTable
            Inherits Global.System.Data.TypedTableBase(Of spLonAgingAnalysisRow)

            ''' <summary>
            ''' This sets the name "spLonAgingAnalysis", the last of the nine tables declared in
            ''' this class.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "spLonAgingAnalysis"
            End Sub


            ''' <summary>
            ''' This returns an empty typed instance for Clone and Copy.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spLonAgingAnalysisDataTable()
            End Function

            ''' <summary>
            ''' This keeps every row of the table castable to spLonAgingAnalysisRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spLonAgingAnalysisRow(builder)
            End Function

            ''' <summary>
            ''' This must stay in step with the row class that NewRowFromBuilder returns.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spLonAgingAnalysisRow)
            End Function
        End Class

        Partial Public Class spLonAgingAnalysisRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' As with the other row classes, the builder supplies the table and column binding,
            ''' and the constructor adds nothing of its own.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
    End Class
End Namespace
