Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

''' <summary>
''' Report preview; ViewReport uses it to apply the database logon to a report and its subreports
''' before the viewer shows it.
''' </summary>
Public Class UCRRReportPreview
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Only the ConnectionInfo of each table's logon is replaced; the changed logon is then applied
    ''' back to the table, so that table's other logon settings are kept.
    ''' </summary>
    Public Sub SetDBLogonForReport(ByVal myConnectionInfo As ConnectionInfo, ByVal myReportDocument As ReportDocument)
        Dim myTables As CrystalDecisions.CrystalReports.Engine.Tables =
            myReportDocument.Database.Tables
        For Each myTable As CrystalDecisions.CrystalReports.Engine.Table In myTables
            Dim myTableLogonInfo As TableLogOnInfo =
                myTable.LogOnInfo
            myTableLogonInfo.ConnectionInfo = myConnectionInfo
            myTable.ApplyLogOnInfo(myTableLogonInfo)
        Next myTable

    End Sub

    ''' <summary>
    ''' Walks every section's report objects and applies the same connection to each subreport it
    ''' finds; the main report's own tables are not touched here, so SetDBLogonForReport must be
    ''' called for them as well.
    ''' </summary>
    Public Sub SetDBLogonForSubreports(ByVal myConnectionInfo As ConnectionInfo, ByVal myReportDocument As ReportDocument)
        Dim mySections As CrystalDecisions.CrystalReports.Engine.Sections =
         myReportDocument.ReportDefinition.Sections

        For Each mySection As CrystalDecisions.CrystalReports.Engine.Section In mySections
            Dim myReportObjects As ReportObjects = mySection.ReportObjects

            For Each rptObj As ReportObject In myReportObjects
                If rptObj.Kind = ReportObjectKind.SubreportObject Then
                    Dim mySuReportObject As SubreportObject =
                        CType(rptObj, SubreportObject)

                    ' The subreport is opened by its own name to get a document whose tables can
                    ' take the logon.
                    Dim mysubReportDocument As ReportDocument =
                        mySuReportObject.OpenSubreport(mySuReportObject.SubreportName)

                    SetDBLogonForReport(myConnectionInfo, mysubReportDocument)
                End If
            Next
        Next

    End Sub

End Class
