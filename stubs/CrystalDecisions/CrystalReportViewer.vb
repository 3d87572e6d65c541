' Stands in for the Crystal Reports viewer control (CrystalDecisions.Windows.Forms.CrystalReportViewer):
' it shows the plain listing of the ReportDocument given as ReportSource in a read-only text box.
Imports CrystalDecisions.CrystalReports.Engine

Namespace Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Private ReadOnly Page As New System.Windows.Forms.TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = System.Windows.Forms.ScrollBars.Both, .WordWrap = False, .Dock = System.Windows.Forms.DockStyle.Fill}
        Private Source As Object

        Public Sub New()
            Controls.Add(Page)
        End Sub

        Public Property ActiveViewIndex As Integer
        Public Property ToolPanelView As ToolPanelViewType

        Public Property ReportSource As Object
            Get
                Return Source
            End Get
            Set(ByVal value As Object)
                Source = value
                Page.Text = If(TypeOf value Is ReportDocument, CType(value, ReportDocument).Listing(), "")
            End Set
        End Property
    End Class

    Public Enum ToolPanelViewType
        None
    End Enum

End Namespace
