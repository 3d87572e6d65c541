Namespace RS_RadarDerivative

    '''<summary>
    '''Typed DataSet dsProRskPa (risk and performance analytics): the tables the services pass, with the columns that the program reads by name.
    '''</summary>
    Partial Public Class dsProRskPa
        Inherits Global.System.Data.DataSet

        Partial Public Class aaDORDAVIOAnalyticDataCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOAnalyticDataCalsavoRow)

            ''' <summary>
            ''' Parameterless construction gives an empty table. CreateInstance below relies on this
            ''' constructor to make copies of the same type.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                ' TableName is the key for lookups in dsProRskPa.Tables by string, for Merge when
                ' it matches incoming tables, and for the element name in the DataSet's XML.
                ' Renaming it breaks any caller that finds this table by that string.
                Me.TableName = "aaDORDAVIOAnalyticDataCalsavo"
            End Sub


            ''' <summary>
            ''' DataTable.Clone and Copy get their new table from this method. A copy therefore
            ''' stays an aaDORDAVIOAnalyticDataCalsavoDataTable and keeps producing typed rows. If a
            ''' plain DataTable were returned here, copies would lose the row type.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaDORDAVIOAnalyticDataCalsavoDataTable()
            End Function

            ''' <summary>
            ''' DataTable.NewRow and row loading call this with a builder bound to this table.
            ''' TypedTableBase enumeration casts each row to aaDORDAVIOAnalyticDataCalsavoRow, so
            ''' the row made here must be of that class or enumeration throws InvalidCastException.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOAnalyticDataCalsavoRow(builder)
            End Function

            ''' <summary>
            ''' Must name the same class that NewRowFromBuilder creates, because the table builds
            ''' its row arrays, such as Select results, with this element type.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOAnalyticDataCalsavoRow)
            End Function
        End Class

        Partial Public Class aaDORDAVIOAnalyticDataCalsavoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' DataRowBuilder can only be created inside System.Data, so a row reaches this
            ''' constructor only through its table's NewRowFromBuilder. Friend also keeps code
            ''' outside the assembly from calling it directly.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class aaDORDAVIOYieldCurveHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOYieldCurveHstRow)

            Public Sub New()
                MyBase.New()
                ' Callers and XML reads locate this table by the name "aaDORDAVIOYieldCurveHst",
                ' so this string and the name used in any lookup must match exactly.
                Me.TableName = "aaDORDAVIOYieldCurveHst"
            End Sub


            ''' <summary>
            ''' Clone and Copy go through this override, so a duplicated yield-curve history table
            ''' is still typed and still yields aaDORDAVIOYieldCurveHstRow objects.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaDORDAVIOYieldCurveHstDataTable()
            End Function

            ''' <summary>
            ''' Pairs this table with its row class. Every row added through NewRow or a load is
            ''' built here, which keeps the typed enumeration of TypedTableBase castable.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOYieldCurveHstRow(builder)
            End Function

            ''' <summary>
            ''' Kept in step with NewRowFromBuilder; a different type here would make row arrays the
            ''' table creates disagree with the rows it holds.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOYieldCurveHstRow)
            End Function
        End Class

        Partial Public Class aaDORDAVIOYieldCurveHstRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Only the table can supply the builder, which binds the new row to this table and to
            ''' its storage record.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class pGetSimDailyStockRtnDataTable
            Inherits Global.System.Data.TypedTableBase(Of pGetSimDailyStockRtnRow)

            Public Sub New()
                MyBase.New()
                ' The table name doubles as the XML element name when the DataSet is written or
                ' read, so changing it changes the serialized form.
                Me.TableName = "pGetSimDailyStockRtn"
            End Sub


            ''' <summary>
            ''' Clone and Copy return a pGetSimDailyStockRtnDataTable through this method rather
            ''' than a base DataTable.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pGetSimDailyStockRtnDataTable()
            End Function

            ''' <summary>
            ''' Each row from NewRow, ImportRow or a fill passes through here, so every row in this
            ''' table is a pGetSimDailyStockRtnRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pGetSimDailyStockRtnRow(builder)
            End Function

            ''' <summary>
            ''' Reports the row class that NewRowFromBuilder creates; the two must name the same
            ''' type.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pGetSimDailyStockRtnRow)
            End Function
        End Class

        Partial Public Class pGetSimDailyStockRtnRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Reached only from NewRowFromBuilder; the builder carries the owning table.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class pGetYieldCurveByDateDataTable
            Inherits Global.System.Data.TypedTableBase(Of pGetYieldCurveByDateRow)

            Public Sub New()
                MyBase.New()
                ' Named lookups such as Tables("pGetYieldCurveByDate") depend on this exact
                ' string.
                Me.TableName = "pGetYieldCurveByDate"
            End Sub


            ''' <summary>
            ''' Keeps clones and copies of this table typed, so code that casts the result of Clone
            ''' to pGetYieldCurveByDateDataTable succeeds.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pGetYieldCurveByDateDataTable()
            End Function

            ''' <summary>
            ''' Supplies the typed row for every row the table creates.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pGetYieldCurveByDateRow(builder)
            End Function

            ''' <summary>
            ''' Row arrays built by the table use this element type, so it matches the class
            ''' returned above.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pGetYieldCurveByDateRow)
            End Function
        End Class

        Partial Public Class pGetYieldCurveByDateRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Bound to its table by the builder from NewRowFromBuilder.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class spBADeepMiningDataTable
            Inherits Global.System.Data.TypedTableBase(Of spBADeepMiningRow)

            Public Sub New()
                MyBase.New()
                ' Sets the name used for named lookup, Merge matching and XML for this table.
                Me.TableName = "spBADeepMining"
            End Sub


            ''' <summary>
            ''' Clone and Copy produce a spBADeepMiningDataTable through this override.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spBADeepMiningDataTable()
            End Function

            ''' <summary>
            ''' Every row of this table is created here as a spBADeepMiningRow, which is what typed
            ''' enumeration expects.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spBADeepMiningRow(builder)
            End Function

            ''' <summary>
            ''' Must agree with the class built in NewRowFromBuilder.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spBADeepMiningRow)
            End Function
        End Class

        Partial Public Class spBADeepMiningRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class spBondAnalyticsDataTable
            Inherits Global.System.Data.TypedTableBase(Of spBondAnalyticsRow)

            Public Sub New()
                MyBase.New()
                ' Merge and XML reads pair incoming data with this table by this name, so data
                ' under any other name is not matched to it.
                Me.TableName = "spBondAnalytics"
            End Sub


            ''' <summary>
            ''' Duplicates of this table keep the spBondAnalytics types.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spBondAnalyticsDataTable()
            End Function

            ''' <summary>
            ''' Makes each row a spBondAnalyticsRow so enumeration of the table can cast it.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spBondAnalyticsRow(builder)
            End Function

            ''' <summary>
            ''' Element type for the row arrays this table builds.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spBondAnalyticsRow)
            End Function
        End Class

        Partial Public Class spBondAnalyticsRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class spBondAnalyticsSingleBondDataTable
            Inherits Global.System.Data.TypedTableBase(Of spBondAnalyticsSingleBondRow)

            Public Sub New()
                MyBase.New()
                ' Lookup and serialization key for the single-bond table.
                Me.TableName = "spBondAnalyticsSingleBond"
            End Sub


            ''' <summary>
            ''' Clone and Copy stay typed through this method.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spBondAnalyticsSingleBondDataTable()
            End Function

            ''' <summary>
            ''' All rows of this table are built as spBondAnalyticsSingleBondRow here.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spBondAnalyticsSingleBondRow(builder)
            End Function

            ''' <summary>
            ''' Must name the same class as NewRowFromBuilder.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spBondAnalyticsSingleBondRow)
            End Function
        End Class

        Partial Public Class spBondAnalyticsSingleBondRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class spFADeepMiningDataTable
            Inherits Global.System.Data.TypedTableBase(Of spFADeepMiningRow)

            Public Sub New()
                MyBase.New()
                ' A change here must be matched wherever the table is found by name.
                Me.TableName = "spFADeepMining"
            End Sub


            ''' <summary>
            ''' Clone and Copy return the typed table from here.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spFADeepMiningDataTable()
            End Function

            ''' <summary>
            ''' Rows created by the table come out as spFADeepMiningRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spFADeepMiningRow(builder)
            End Function

            ''' <summary>
            ''' Matches the row type created above.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spFADeepMiningRow)
            End Function
        End Class

        Partial Public Class spFADeepMiningRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class spFundAnalyticsDataTable
            Inherits Global.System.Data.TypedTableBase(Of spFundAnalyticsRow)

            Public Sub New()
                MyBase.New()
                ' Key under which the DataSet and its XML know this table.
                Me.TableName = "spFundAnalytics"
            End Sub


            ''' <summary>
            ''' Keeps copies of the table typed.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spFundAnalyticsDataTable()
            End Function

            ''' <summary>
            ''' Builds the typed row for each row the table creates.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spFundAnalyticsRow(builder)
            End Function

            ''' <summary>
            ''' Kept in step with NewRowFromBuilder.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spFundAnalyticsRow)
            End Function
        End Class

        Partial Public Class spFundAnalyticsRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class spFundAnalyticsSingleStockDataTable
            Inherits Global.System.Data.TypedTableBase(Of spFundAnalyticsSingleStockRow)

            Public Sub New()
                MyBase.New()
                ' Name used in lookups, Merge and XML for the single-stock table.
                Me.TableName = "spFundAnalyticsSingleStock"
            End Sub


            ''' <summary>
            ''' Clone and Copy yield a spFundAnalyticsSingleStockDataTable.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spFundAnalyticsSingleStockDataTable()
            End Function

            ''' <summary>
            ''' Every row of this table is a spFundAnalyticsSingleStockRow, created here.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spFundAnalyticsSingleStockRow(builder)
            End Function

            ''' <summary>
            ''' Same type as NewRowFromBuilder returns.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spFundAnalyticsSingleStockRow)
            End Function
        End Class

        Partial Public Class spFundAnalyticsSingleStockRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class sp_GetFundTWRRDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetFundTWRRRow)

            Public Sub New()
                MyBase.New()
                ' Name used to find this table and to label it in XML.
                Me.TableName = "sp_GetFundTWRR"
            End Sub


            ''' <summary>
            ''' Clone and Copy keep the sp_GetFundTWRRDataTable type through this override.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_GetFundTWRRDataTable()
            End Function

            ''' <summary>
            ''' Each row the table creates is a sp_GetFundTWRRRow, so typed enumeration can cast it.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_GetFundTWRRRow(builder)
            End Function

            ''' <summary>
            ''' Element type for this table's row arrays; it matches the class above.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GetFundTWRRRow)
            End Function
        End Class

        Partial Public Class sp_GetFundTWRRRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Only the table can supply the builder that ties this row to it.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
    End Class
End Namespace
