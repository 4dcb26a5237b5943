Imports DevExpress.XtraReports.UI

Public Class BrideRiaTests

    ''' <summary>
    ''' Joins each row's cell texts with "|" so that a whole row compares as one string.
    ''' </summary>
    Private Shared Function RowTexts(rows As IEnumerable(Of XRTableRow)) As String()
        Return rows.Select(Function(row) String.Join("|", row.Cells.Select(Function(cell) cell.Text))).ToArray()
    End Function

    <Fact>
    Public Sub PrintsTheInvoiceOfASaleWithTwoTaxRates()
        AddStore(21, "Ria Central", "12 Main Road", "Block C", "Chennai", "600001", "33AB1234")
        AddStore(22, "Ria East", "4 Lake View", "", "Madurai", "", "")
        ' The two VAT 5% lines come to 1000 + 100 = 1100 gross, 50 + 5 = 55 tax and 1155 net; with
        ' the 14.5% line (200, 29, 229) the totals are 1300, 84 and 1384.
        AddSale(21, 2001, 22, ("Shirt", "VAT 5%", 1000D, 50D), ("Belt", "VAT 14.5%", 200D, 29D), ("Socks", "VAT 5%", 100D, 5D))

        Dim report = Print(21, 2001)

        Dim rows = report.tblTaxBreakup.Rows
        ' TaxBreakUP is ordered by the tax text, and "VAT 14.5%" sorts before "VAT 5%" because '1'
        ' comes before '5'; the first row of the table is skipped.
        Assert.Equal({"VAT 14.5%|200.00|29.00|229.00", "VAT 5%|1100.00|55.00|1155.00", "Total|1300|84|1384"}, RowTexts(rows.Skip(1)))
        ' Only the total row is printed in bold.
        Assert.Equal({False, False, True}, rows.Skip(1).Select(Function(row) row.Font.Bold))
        ' Store 21 has an empty Address2, which AddStore always writes as '', and that line is
        ' left out of the address.
        Assert.Equal("FROM" & vbCrLf & vbCrLf & "Ria Brands" & vbCrLf & "Ria Central" & vbCrLf & "12 Main Road," & vbCrLf &
                     "Block C," & vbCrLf & "Chennai - 600001" & vbCrLf & "Tin No. - 33AB1234", report.CellFromStore.Text)
        ' Store 22 has no pin code and no TIN, so its city stands alone on its line, followed by a
        ' line break, and no Tin line is printed.
        Assert.Equal("TO" & vbCrLf & vbCrLf & "Ria Brands" & vbCrLf & "Ria East" & vbCrLf & "4 Lake View," & vbCrLf &
                     "Madurai" & vbCrLf, report.CellToStore.Text)
        Assert.Equal("INVOICE", report.cellTransType.Text)
        Assert.Equal("23-Jan-2015", report.lblISDate.Text)
        Assert.Equal("IS2001", report.lblISNo.Text)
        Assert.Equal("Ria Central", report.lblFrmStore.Text)
        Assert.Equal("Ria East", report.lblToStore.Text)
        Assert.Equal("1384.00", report.cellTotalAmount.Text)
        ' The net total of 1384 is written in words, inside brackets.
        Assert.Equal("(One Thousand Three Hundred Eighty Four)", report.cellAmtinWords.Text)
        Assert.Equal("IS2001", report.Name)
    End Sub

    <Fact>
    Public Sub PrintsASingleTaxRateWithoutATotalRow()
        AddStore(22, "Ria East", "4 Lake View", "", "Madurai", "", "")
        AddSale(22, 2002, 22, ("Shirt", "VAT 5%", 1000D, 50D), ("Socks", "VAT 5%", 100D, 5D))

        ' With only one tax rate, the breakup has just that rate's row and no Total row.
        Assert.Equal({"VAT 5%|1100.00|55.00|1155.00"}, RowTexts(Print(22, 2002).tblTaxBreakup.Rows.Skip(1)))
    End Sub

    <Fact>
    Public Sub LeavesOutThePinCodeOfAStoreWithoutCity()
        AddStore(23, "Ria West", "", "", "", "600003", "")
        AddSale(23, 2003, 23, ("Shirt", "VAT 5%", 1000D, 50D))

        ' A store with no city also loses its pin code, and its empty address lines print nothing.
        Assert.Equal("FROM" & vbCrLf & vbCrLf & "Ria Brands" & vbCrLf & "Ria West" & vbCrLf, Print(23, 2003).CellFromStore.Text)
    End Sub

    <Fact>
    Public Sub ReportsASaleThatDoesNotExist()
        ' The sale is removed first, so printing it has to fail with the ErrChk message.
        RemoveSale(21, 2999)

        Dim ex = Assert.Throws(Of ApplicationException)(Function() Print(21, 2999))
        Assert.StartsWith("ErrChk : ", ex.Message)
    End Sub

End Class
