Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

Public Class RISPrint4BrideRia

    Dim Amount As Double = 0
    Dim Qty As Double = 0
    Dim MRP As Double = 0

    Private Sub cellTotalAmount_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellTotalAmount.BeforePrint
        Try
            Me.cellTotalAmount.Text = Format(Amount, Parameters("Precision").Value)
            Me.cellTotalAmount.Text = Format(Amount, "FIXED")

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs for each printed product row, adding that row's total to Amount.
    ''' </summary>
    Private Sub cellAmount_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellTotal.BeforePrint
        Try
            ' Val reads only the leading number, so "1,200.00" adds 1 and text with no leading
            ' digit adds 0.
            Amount = Amount + Val(Me.cellTotal.Text)
        Catch ex As Exception

        End Try
    End Sub

End Class
