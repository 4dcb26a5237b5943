' Stand-in for the web viewer of the commercial DevExpress XtraReports engine: it prints the
' report as plain HTML, in print order.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraReports.Web

    Public Class ReportViewer
        Inherits WebControl

        Public Property Report As XtraReport

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        ''' <summary>
        ''' The headers, the detail band once for each row of the report's DataMember table, then the
        ''' footers; the bands before the detail print with its first row, those after with its last.
        ''' </summary>
        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            If Report Is Nothing Then Return
            Dim rows As Integer = CType(Report.DataSource, DataSet).Tables(Report.DataMember).Rows.Count
            PrintBands(Of ReportHeaderBand)(0, writer)
            PrintBands(Of PageHeaderBand)(0, writer)
            PrintBands(Of GroupHeaderBand)(0, writer)
            For row As Integer = 0 To rows - 1
                PrintBands(Of DetailBand)(row, writer)
            Next
            PrintBands(Of GroupFooterBand)(Math.Max(rows - 1, 0), writer)
            PrintBands(Of ReportFooterBand)(Math.Max(rows - 1, 0), writer)
        End Sub

        Private Sub PrintBands(Of T As Band)(row As Integer, writer As HtmlTextWriter)
            For Each band In Report.Bands.OfType(Of T)()
                Print(band, row, writer)
            Next
        End Sub

        ''' <summary>Binds the control to the row, raises its BeforePrint, then writes it.</summary>
        Private Shared Sub Print(control As XRControl, row As Integer, writer As HtmlTextWriter)
            If Not control.Visible Then Return
            For Each binding In control.DataBindings
                binding.Bind(control, row)
            Next
            control.OnBeforePrint()
            writer.Write("<{0} class=""{1}"">", control.HtmlTag, control.Name)
            If control.Parts.Any() Then
                For Each part In control.Parts
                    Print(part, row, writer)
                Next
            Else
                writer.Write(control.HtmlText())
            End If
            writer.Write("</{0}>", control.HtmlTag)
        End Sub
    End Class

    ''' <summary>The viewer's toolbar; this plain print needs no buttons.</summary>
    Public Class ReportToolbar
        Inherits WebControl
    End Class

End Namespace
