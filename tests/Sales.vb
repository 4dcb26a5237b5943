Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Help

''' <summary>Puts the tests' own stores and internal sales into the database, and prints them.</summary>
Module Sales

    Public ReadOnly SaleDate As New Date(2015, 1, 23)

    Sub Execute(sql As String, ParamArray values As Object())
        Using con = Helper.GetConnection()
            con.Open()
            Using cmd = con.CreateCommand()
                cmd.CommandText = sql
                For i = 0 To values.Length - 1
                    Dim param = cmd.CreateParameter()
                    param.ParameterName = "p" & i
                    param.Value = values(i)
                    cmd.Parameters.Add(param)
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>A store of the brand "Ria Brands"; it replaces the store with the same code.</summary>
    Sub AddStore(code As Integer, name As String, address1 As String, address3 As String, city As String, pin As String, tin As String)
        Execute("INSERT INTO Store VALUES (@p0, 'Ria Brands', @p1, @p2, '', @p3, @p4, @p5, @p6) " &
                "ON CONFLICT (StoreCode) DO UPDATE SET StoreName = @p1, Address1 = @p2, Address3 = @p3, " &
                "CityName = @p4, PinCode = @p5, TINNumber = @p6", code, name, address1, address3, city, pin, tin)
    End Sub

    ''' <summary>
    ''' Internal sale IS number of store code, on SaleDate, to store toCode, with one line, of
    ''' quantity 1, for each product; it replaces the sale with the same key.
    ''' </summary>
    Sub AddSale(code As Integer, number As Integer, toCode As Integer, ParamArray lines As (Product As String, Tax As String, Amount As Decimal, TaxAmount As Decimal)())
        RemoveSale(code, number)
        Execute("INSERT INTO InternalSale VALUES (@p0, @p1, 'IS', @p2, @p3)", code, SaleDate, number, toCode)
        For i = 0 To lines.Length - 1
            Execute("INSERT INTO InternalSaleLine VALUES (@p0, @p1, 'IS', @p2, @p3, @p4, 'Nos', 1, @p5, @p6, @p7, @p5, @p5 + @p7)",
                    code, SaleDate, number, i + 1, lines(i).Product, lines(i).Amount, lines(i).Tax, lines(i).TaxAmount)
        Next
    End Sub

    Sub RemoveSale(code As Integer, number As Integer)
        Execute("DELETE FROM InternalSale WHERE StoreCode = @p0 AND BillSeries = 'IS' AND BillNumber = @p1", code, number)
    End Sub

    ''' <summary>The print of sale IS number of store code, by the print format that the page loads.</summary>
    Function Print(code As Integer, number As Integer) As RISPrint4BrideRia
        Dim format As IISPrint = ISFormatFactory.PlugFormat("BrideRia")
        format.StoreCode = code
        format.TransactionDate = SaleDate
        format.TransactionSeries = "IS"
        format.TransactionNumber = number
        Return CType(format.CreatePrint(), RISPrint4BrideRia)
    End Function

End Module
