Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

Public Class RISPrint4BrideRia

    Dim Amount As Double = 0
    Dim Qty As Double = 0
    Dim MRP As Double = 0

    Private Sub cellTotalAmount_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellTotalAmount.BeforePrint
        Try
            Me.cellTotalAmount.Text = Format(Amount, Parameters("Precision").Value)
            If Parameters("Precision").Value = "" Then Me.cellTotalAmount.Text = Format(Amount, "FIXED")

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs for each printed product row, adding that row's total to Amount.
    ''' </summary>
    Private Sub cellAmount_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellTotal.BeforePrint
        Try
            ' CDbl reads the text as the current culture prints it, separators and all; text that
            ' is no number throws, and adds nothing.
            Amount = Amount + CDbl(Me.cellTotal.Text)
        Catch ex As Exception

        End Try
    End Sub

End Class
