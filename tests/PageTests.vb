Imports System.Diagnostics
Imports System.IO
Imports System.Net

Public Class PageTests

    ''' <summary>
    ''' The port matches the one that the test passes to serve.sh.
    ''' </summary>
    Private Const Page As String = "http://127.0.0.1:8091/rptISBrideRia.aspx"

    ''' <summary>The page as a browser gets it, once the site has started and built it.</summary>
    Private Shared Function Fetch() As String
        ' A WebException is retried every 500 ms while the site starts; after two minutes the When
        ' filter is false and the exception is thrown on to the test.
        Dim deadline = Now.AddMinutes(2)
        Do
            Try
                Using client As New WebClient()
                    Return client.DownloadString(Page)
                End Using
            Catch ex As WebException When Now < deadline
                Threading.Thread.Sleep(500)
            End Try
        Loop
    End Function

    <Fact>
    Public Sub ShowsTheInvoiceOfTheSaleOrTheError()
        AddStore(1, "Ria Central", "12 Main Road", "", "Chennai", "600001", "")
        AddStore(2, "Ria East", "4 Lake View", "", "Madurai", "625001", "")
        AddSale(1, 1158, 2, ("Shirt", "VAT 5%", 1000D, 50D), ("Belt", "VAT 14.5%", 200D, 29D))
        ' Walks up from the test output folder to the first folder that holds serve.sh.
        Dim root = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until File.Exists(Path.Combine(root.FullName, "serve.sh"))
            root = root.Parent
        Loop

        ' The site served as start.sh serves it, on a port of its own.
        Using server = Process.Start(New ProcessStartInfo("bash", "serve.sh 8091") With {.WorkingDirectory = root.FullName, .UseShellExecute = False})
            Try
                Dim invoice = Fetch()
                Assert.Contains("<div class=""lblFrmStore"">Ria Central</div>", invoice)
                Assert.Contains("<div class=""lblToStore"">Ria East</div>", invoice)
                Assert.Contains("<div class=""lblISNo"">IS1158</div>", invoice)
                ' 1279 is 1000 + 50 for the shirt plus 200 + 29 for the belt.
                Assert.Contains("<td class=""cellTotalAmount"">1279.00</td>", invoice)

                ' With the sale gone, the same page must show the error label and no report
                ' viewer.
                RemoveSale(1, 1158)
                Dim failure = Fetch()
                Assert.Contains("<span id=""lblResult"">ErrChk : ", failure)
                Assert.DoesNotContain("rptViewer", failure)
            Finally
                ' kill sends the default signal, SIGTERM, to the bash process; the test then waits
                ' until that process has exited.
                Process.Start("kill", server.Id.ToString()).WaitForExit()
                server.WaitForExit()
            End Try
        End Using
    End Sub

End Class
