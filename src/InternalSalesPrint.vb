Imports System.Data.Common

Namespace Global.Fennoren.Print.InternalSales

    ''' <summary>Reads an internal sale, and what its print shows, from the database.</summary>
    Public Class InternalSalesPrint

        ' Each query takes the sale's key as the parameters @SCode, @BDate, @BSeries and @BNumber.
        Private Const SaleKey As String =
            " WHERE s.StoreCode = @SCode AND s.BillDate = @BDate AND s.BillSeries = @BSeries AND s.BillNumber = @BNumber"
        Private Const StoreColumns As String =
            "SELECT st.StoreBrandName AS ""StoreBrandName"", st.StoreName AS ""StoreName"", st.Address1 AS ""Address1"", " &
            "st.Address2 AS ""Address2"", st.Address3 AS ""Address3"", st.CityName AS ""CityName"", " &
            "st.PinCode AS ""PinCode"", st.TINNumber AS ""TINNumber"" FROM InternalSale s JOIN Store st "

        Private Shared ReadOnly Queries As (Table As String, Sql As String)() = {
            ("TaxBreakUP", "SELECT s.Tax AS ""Description"", SUM(s.BillAmount) AS ""GrossAmount"", " &
                "SUM(s.TaxAmount) AS ""TaxAmount"", SUM(s.TransactionAmount) AS ""NetAmount"" " &
                "FROM InternalSaleLine s" & SaleKey & " GROUP BY s.Tax ORDER BY s.Tax"),
            ("FromStore", StoreColumns & "ON st.StoreCode = s.StoreCode" & SaleKey),
            ("ToStore", StoreColumns & "ON st.StoreCode = s.ToStoreCode" & SaleKey),
            ("Products", "SELECT s.SNo AS ""SNo"", s.ProductName AS ""ProductName"", " &
                "s.UnitDescription AS ""UnitDescription"", s.Quantity AS ""Quantity"", s.PriceWS AS ""PriceWS"", " &
                "s.Tax AS ""Tax"", s.TaxAmount AS ""TaxAmount"", s.BillAmount AS ""BillAmount"", " &
                "s.TransactionAmount AS ""TransactionAmount"" FROM InternalSaleLine s" & SaleKey & " ORDER BY s.SNo")}

        ''' <summary>
        ''' The sale keyed by paramTable's SCode (store code), BDate (date), BSeries (series) and
        ''' BNumber (number), as the tables TaxBreakUP (its lines grouped by tax), FromStore,
        ''' ToStore and Products. A sale that does not exist gives empty tables.
        ''' </summary>
        Public Shared Function GetData4Print(con As DbConnection, paramTable As Hashtable) As DataSet
            Dim ds As New DataSet
            For Each query In Queries
                Using cmd As DbCommand = con.CreateCommand()
                    cmd.CommandText = query.Sql
                    For Each key In {"SCode", "BDate", "BSeries", "BNumber"}
                        Dim param As DbParameter = cmd.CreateParameter()
                        param.ParameterName = key
                        param.Value = paramTable(key)
                        cmd.Parameters.Add(param)
                    Next
                    Using reader As DbDataReader = cmd.ExecuteReader()
                        ds.Tables.Add(query.Table).Load(reader)
                    End Using
                End Using
            Next
            Return ds
        End Function

    End Class

End Namespace
