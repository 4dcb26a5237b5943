Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Threading
Imports System.Web.UI
Imports DevExpress.XtraReports.Web

Public Class ReportViewerTests

    ''' <summary>The print follows the site's culture: a German one writes the decimals after a comma.</summary>
    <Theory, InlineData("", "1289.50"), InlineData("de-DE", "1289,50")>
    Public Sub PrintsARowForEachProductAndTheirTotal(culture As String, total As String)
        Dim before = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo(culture)
        Try
            AddStore(31, "Ria North", "", "", "Salem", "636001", "")
            AddSale(31, 3001, 31, ("Shirt", "VAT 5%", 1000D, 50D), ("Belt", "VAT 14.5%", 200D, 29D))
            Dim report = Print(31, 3001)
            ' One more row to print than the sale has: the printed total follows the printed rows.
            CType(report.DataSource, DataSet).Tables("Products").Rows.Add(3, "Cap", "Nos", 1D, 10D, "VAT 5%", 0.5D, 10D, 10.5D)

            Dim html As New StringWriter()
            Dim viewer As New ReportViewer With {.Report = report}
            viewer.RenderControl(New HtmlTextWriter(html))

            Assert.Equal({"Shirt", "Belt", "Cap"}, Regex.Matches(html.ToString(), "<td class=""cellPName"">(.*?)</td>").Cast(Of Match)().Select(Function(m) m.Groups(1).Value))
            Assert.Contains("<td class=""cellTotalAmount"">" & total & "</td>", html.ToString())
        Finally
            Thread.CurrentThread.CurrentCulture = before
        End Try
    End Sub

End Class
