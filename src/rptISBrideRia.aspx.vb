' On load, builds a "BrideRia" print format filled with fixed transaction values and shows the
' resulting report in the viewer; if anything fails, it hides the viewer and toolbar and shows the
' formatted error message instead.
Imports Fennoren.Web.Help
Imports Fennoren.Shopaid.Interfaces
Public Class WebForm1
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim ISFormat As IISPrint = ISFormatFactory.PlugFormat("BrideRia")

            ISFormat.StoreCode = 1
            ISFormat.TransactionDate = CDate("2015-01-23 00:00:00.000")
            ISFormat.TransactionNumber = 1158
            ISFormat.TransactionSeries = "IS"
            ISFormat.TerminalNumber = 1
            ISFormat.Type = "Internal Sales"
            ISFormat.Mode = ""
            ISFormat.FilePath = ""

            Dim Report As Object = ISFormat.CreatePrint

            ' The cast throws if CreatePrint returns a non-null object that is not an XtraReport,
            ' and that exception is handled by the Catch below.
            rptViewer.Report = CType(Report, DevExpress.XtraReports.UI.XtraReport)

        Catch ex As Exception
            rptViewer.Visible = False
            ReportToolbar1.Visible = False
            lblResult.Visible = True
            lblResult.Text = Helper.FormatErrorMessage(ex, ErrorMsgFormat.Html)
        End Try
    End Sub

End Class
