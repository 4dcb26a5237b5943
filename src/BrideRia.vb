' Builds a printable invoice report for one transaction and returns it as an object. CreatePrint
' opens a database connection and loads a DataSet through InternalSalesPrint.GetData4Print, using
' the store code, transaction date, series and number held in the properties. It fills a tax table
' from TaxBreakUP, builds the sender and receiver text blocks from FromStore and ToStore, and
' binds the repeating product cells to Products. GetRow and GetTotalRow read layout from the
' RPrint field, which CreatePrint creates first, so they only work during or after CreatePrint.
' The properties have to be set before CreatePrint is called.
Imports DevExpress.XtraReports.UI
Imports Fennoren.Web.Help
Imports System.Web
Imports Fennoren
Imports Fennoren.Print.InternalSales
Imports DevExpress.XtraPrinting
Imports System.Drawing
Imports Fennoren.Shopaid.Interfaces
Imports System.Text

''' <summary>
''' Implements IISPrint so that a caller can set the transaction properties, call CreatePrint and
''' receive the finished report.
''' </summary>
Public Class BrideRia
    Implements IISPrint

    ''' <summary>
    ''' Backing fields for the interface properties. CreatePrint reads the store code, date, number
    ''' and series to select and label the transaction.
    ''' </summary>
    Dim Print_StoreCode As Integer
    Dim Print_TerminalNumber As Integer
    Dim Print_TransactionDate As Date
    Dim Print_TransactionNumber As Integer
    Dim Print_TransactionSeries As String
    Dim Print_Type As String
    Dim Print_FilePath As String
    Dim Print_Mode As String
    Dim Print_ImagePath As String

    ''' <summary>
    ''' Opened in CreatePrint and closed in its Finally block, so no connection stays open after a
    ''' call.
    ''' </summary>
    Dim Con As Common.DbConnection
    Dim ParamTable As Hashtable
    ''' <summary>
    ''' Holds the report under construction. It stays Nothing until CreatePrint runs, and GetRow and
    ''' GetTotalRow read its rowSample for sizes.
    ''' </summary>
    Dim RPrint As RISPrint4BrideRia = Nothing

    ''' <summary>
    ''' Runs the stages in a fixed order: connect, build the query parameters, load the data, then
    ''' fill the tax table, the address blocks, the header labels, the product bindings and the
    ''' totals. Each stage reads tables from the DataSet loaded earlier.
    ''' </summary>
    Public Function CreatePrint() As Object Implements Shopaid.Interfaces.IISPrint.CreatePrint
        Dim LogoFolder As String
        ' Stage marker, updated before each group of steps. The Catch block puts it into the error
        ' message. For example, a failure while reading the sender address lines gives "ErrChk :
        ' 3" followed directly by the original message, with no separator.
        Dim ErrStr As String = "0"

        Try
            ErrStr = "Connection"
            RPrint = New RISPrint4BrideRia()
            Con = Helper.GetConnection
            ' Opens the connection only when it is not already open, because opening an open
            ' connection throws.
            If Con.State <> ConnectionState.Open Then Con.Open()

            ErrStr = "ParamTable"
            ' The keys BDate, BSeries, BNumber and SCode are the names handed to GetData4Print.
            ' The code then expects tables named TaxBreakUP, FromStore, ToStore and Products in
            ' the result.
            ParamTable = New Hashtable
            ParamTable.Add("BDate", TransactionDate)
            ParamTable.Add("BSeries", TransactionSeries)
            ParamTable.Add("BNumber", TransactionNumber)
            ParamTable.Add("SCode", StoreCode)

            ErrStr = "DataSet"
            Dim ds As DataSet

            ds = InternalSalesPrint.GetData4Print(Con, ParamTable)
            RPrint.DataSource = ds
            ' This binding to TaxBreakUP is temporary. DataSource and DataMember are set again to
            ' Products further down, and that later setting is what the report keeps.
            RPrint.DataMember = "TaxBreakUP"

            Dim TotGross, TotTaxAmount, TotNetAmount As Object
            Dim GrandTotal As Object
            Dim i As Integer
            TotGross = 0
            i = 0
            ' With one tax row, only the designed row 1 of tblTaxBreakup is filled and no Total
            ' row is added. With three rows, row 0 goes into the designed row, rows 1 and 2 are
            ' appended through GetRow, and a bold Total row follows. With zero rows, Rows(0)
            ' throws and the error reports stage "DataSet".
            If ds.Tables("TaxBreakUP").Rows.Count < 2 Then
                RPrint.tblTaxBreakup.Rows(1).Cells(0).Text = ds.Tables("TaxBreakUP").Rows(i).Item("Description")
                RPrint.tblTaxBreakup.Rows(1).Cells(1).Text = ds.Tables("TaxBreakUP").Rows(i).Item("GrossAmount")
                RPrint.tblTaxBreakup.Rows(1).Cells(2).Text = ds.Tables("TaxBreakUP").Rows(i).Item("TaxAmount")
                RPrint.tblTaxBreakup.Rows(1).Cells(3).Text = ds.Tables("TaxBreakUP").Rows(i).Item("NetAmount")
            Else

                RPrint.tblTaxBreakup.Rows(1).Cells(0).Text = ds.Tables("TaxBreakUP").Rows(i).Item("Description")
                RPrint.tblTaxBreakup.Rows(1).Cells(1).Text = ds.Tables("TaxBreakUP").Rows(i).Item("GrossAmount")
                RPrint.tblTaxBreakup.Rows(1).Cells(2).Text = ds.Tables("TaxBreakUP").Rows(i).Item("TaxAmount")
                RPrint.tblTaxBreakup.Rows(1).Cells(3).Text = ds.Tables("TaxBreakUP").Rows(i).Item("NetAmount")

                ' The running totals start from the first tax row. The loop then adds each later
                ' row, so every row counts exactly once.
                TotGross = ds.Tables("TaxBreakUP").Rows(i).Item("GrossAmount")
                TotTaxAmount = ds.Tables("TaxBreakUP").Rows(i).Item("TaxAmount")
                TotNetAmount = ds.Tables("TaxBreakUP").Rows(i).Item("NetAmount")

                Dim row As DevExpress.XtraReports.UI.XRTableRow
                Dim xrRow As DevExpress.XtraReports.UI.XRTableRow
                ' Starts at index 1 because index 0 already sits in the designed table row.
                For i = 1 To ds.Tables("TaxBreakUP").Rows.Count - 1

                    xrRow = GetRow()
                    TotGross = TotGross + (ds.Tables("TaxBreakUP").Rows(i).Item("GrossAmount").ToString)
                    TotTaxAmount = TotTaxAmount + (ds.Tables("TaxBreakUP").Rows(i).Item("TaxAmount").ToString)
                    TotNetAmount = TotNetAmount + (ds.Tables("TaxBreakUP").Rows(i).Item("NetAmount").ToString)

                    xrRow.Cells(0).Text = ds.Tables("TaxBreakUP").Rows(i).Item("Description").ToString
                    xrRow.Cells(1).Text = ds.Tables("TaxBreakUP").Rows(i).Item("GrossAmount").ToString
                    xrRow.Cells(2).Text = ds.Tables("TaxBreakUP").Rows(i).Item("TaxAmount").ToString
                    xrRow.Cells(3).Text = ds.Tables("TaxBreakUP").Rows(i).Item("NetAmount").ToString

                    RPrint.tblTaxBreakup.Rows.Add(xrRow)

                Next
                ' The Total row is added after the loop so it prints below every tax row. It uses
                ' GetTotalRow so that it comes out bold.
                row = GetTotalRow()
                row.Cells(0).Text = "Total"
                row.Cells(1).Text = TotGross
                row.Cells(2).Text = TotTaxAmount
                row.Cells(3).Text = TotNetAmount
                RPrint.tblTaxBreakup.Rows.Add(row)

            End If


            ErrStr = "1"
            RPrint.pbLogo.ImageUrl = "/shopaid/logo/" & LogoFolder & "/BillLogo.jpg"

            Dim StrFrom As StringBuilder
            Dim StrTo As StringBuilder
            ErrStr = "2"
            StrFrom = New StringBuilder()
            ' Layout of the block: a heading, a blank line, the brand, the store name, then each
            ' non-empty address line ending in a comma. Next comes the city, then the TIN. The TIN
            ' is added without a line break, so it ends the block.
            StrFrom.Append("FROM" & vbCrLf)
            StrFrom.Append(vbCrLf)
            StrFrom.Append(ds.Tables("FromStore").Rows(0).Item("StoreBrandName") & vbCrLf)
            StrFrom.Append(ds.Tables("FromStore").Rows(0).Item("StoreName") & vbCrLf)

            ErrStr = "3"
            If ds.Tables("FromStore").Rows(0).Item("Address1") <> "" Then
                StrFrom.Append(ds.Tables("FromStore").Rows(0).Item("Address1") & "," & vbCrLf)
            End If

            If ds.Tables("FromStore").Rows(0).Item("Address2") <> "" Then
                StrFrom.Append(ds.Tables("FromStore").Rows(0).Item("Address2") & "," & vbCrLf)
            End If

            If ds.Tables("FromStore").Rows(0).Item("Address3") <> "" Then
                StrFrom.Append(ds.Tables("FromStore").Rows(0).Item("Address3") & "," & vbCrLf)
            End If

            ErrStr = "4"
            ' City and pin code print together, for example "City X - 123456", only when both are
            ' non-empty. A city alone prints by itself. A pin code without a city is left out.
            If ds.Tables("FromStore").Rows(0).Item("CityName") <> "" And ds.Tables("FromStore").Rows(0).Item("PinCode") <> "" Then
                StrFrom.Append(ds.Tables("FromStore").Rows(0).Item("CityName") & " - " & ds.Tables("FromStore").Rows(0).Item("PinCode") & vbCrLf)
            ElseIf ds.Tables("FromStore").Rows(0).Item("CityName") <> "" Then
                StrFrom.Append(ds.Tables("FromStore").Rows(0).Item("CityName") & vbCrLf)
            End If

            If ds.Tables("FromStore").Rows(0).Item("TINNumber") <> "" Then
                StrFrom.Append("Tin No. - " & ds.Tables("FromStore").Rows(0).Item("TINNumber"))
            End If

            ErrStr = "5"
            ' The finished sender text goes into CellFromStore as a single string, with vbCrLf
            ' marking the line breaks.
            RPrint.CellFromStore.Text = StrFrom.ToString

            StrTo = New StringBuilder()
            ErrStr = "6"
            ' Same layout rules as the sender block, but built from the ToStore table. Keep the
            ' two blocks in step when changing either one.
            StrTo.Append("TO" & vbCrLf)
            StrTo.Append(vbCrLf)
            StrTo.Append(ds.Tables("ToStore").Rows(0).Item("StoreBrandName") & vbCrLf)
            StrTo.Append(ds.Tables("ToStore").Rows(0).Item("StoreName") & vbCrLf)

            If ds.Tables("ToStore").Rows(0).Item("Address1") <> "" Then
                StrTo.Append(ds.Tables("ToStore").Rows(0).Item("Address1") & "," & vbCrLf)
            End If

            If ds.Tables("ToStore").Rows(0).Item("Address2") <> "" Then
                StrTo.Append(ds.Tables("ToStore").Rows(0).Item("Address2") & "," & vbCrLf)
            End If

            ErrStr = "7"
            If ds.Tables("ToStore").Rows(0).Item("Address3") <> "" Then
                StrTo.Append(ds.Tables("ToStore").Rows(0).Item("Address3") & "," & vbCrLf)
            End If

            If ds.Tables("ToStore").Rows(0).Item("CityName") <> "" And ds.Tables("ToStore").Rows(0).Item("PinCode") <> "" Then
                StrTo.Append(ds.Tables("ToStore").Rows(0).Item("CityName") & " - " & ds.Tables("ToStore").Rows(0).Item("PinCode") & vbCrLf)
            ElseIf ds.Tables("ToStore").Rows(0).Item("CityName") <> "" Then
                StrTo.Append(ds.Tables("ToStore").Rows(0).Item("CityName") & vbCrLf)
            End If

            If ds.Tables("ToStore").Rows(0).Item("TINNumber") <> "" Then
                StrTo.Append("Tin No. - " & ds.Tables("ToStore").Rows(0).Item("TINNumber"))
            End If

            ErrStr = "8"
            RPrint.CellToStore.Text = StrTo.ToString
            RPrint.cellTransType.Text = "INVOICE"
            ' The date shows as a two-digit day, an abbreviated month name and a four-digit year,
            ' joined by hyphens.
            RPrint.lblISDate.Text = TransactionDate.ToString("dd-MMM-yyyy")
            ' The series is followed directly by the number, with no separator. For example,
            ' series "IS" and number 42 give "IS42". The same string becomes the report Name
            ' further down.
            RPrint.lblISNo.Text = TransactionSeries & TransactionNumber.ToString
            RPrint.lblFrmStore.Text = ds.Tables("FromStore").Rows(0).Item("StoreName")
            RPrint.lblToStore.Text = ds.Tables("ToStore").Rows(0).Item("StoreName")

            ErrStr = "9"
            ' Binding to Products makes the report's detail band repeat once per product row. Each
            ' DataBindings path below names a column of that same table in ds.
            RPrint.DataSource = ds
            RPrint.DataMember = "Products"

            RPrint.cellSerialNo.DataBindings.Add("Text", ds, "Products.SNo")
            ErrStr = "10"
            RPrint.cellPName.DataBindings.Add("Text", ds, "Products.ProductName")
            RPrint.cellUDesc.DataBindings.Add("Text", ds, "Products.UnitDescription")
            RPrint.CellQty.DataBindings.Add("Text", ds, "Products.Quantity")
            ErrStr = "11"
            RPrint.CellRate.DataBindings.Add("Text", ds, "Products.PriceWS")
            RPrint.CellTaxDesc.DataBindings.Add("Text", ds, "Products.Tax")
            RPrint.CellTaxVal.DataBindings.Add("Text", ds, "Products.TaxAmount")

            RPrint.cellAmt.DataBindings.Add("Text", ds, "Products.BillAmount")
            RPrint.cellTotal.DataBindings.Add("Text", ds, "Products.TransactionAmount")

            ErrStr = "12"
            ' The grand total sums TransactionAmount over every product row. That is the same
            ' column bound to cellTotal, so the footer equals the sum of the printed line totals.
            For i = 0 To ds.Tables("Products").Rows.Count - 1
                GrandTotal = GrandTotal + ds.Tables("Products").Rows(i).Item("TransactionAmount")
            Next
            RPrint.cellTotalAmount.Text = GrandTotal

            ' Helper.AmountInWords converts the grand total to text. The result is trimmed and
            ' wrapped in parentheses under the numeric total.
            RPrint.cellAmtinWords.Text = "(" & Trim(Helper.AmountInWords(GrandTotal)) & ")"
            RPrint.cellStrBrandName.Text = ds.Tables("FromStore").Rows(0).Item("StoreBrandName")
            RPrint.Name = TransactionSeries & TransactionNumber.ToString
            ' The report is returned as Object to match the interface. The Finally block still
            ' closes the connection, and the data has already been copied into ds.
            Return RPrint
        Catch e As Exception
            ' Any failure in the stages above ends up here and is rethrown as an
            ' ApplicationException. The original exception survives only as text inside the new
            ' message.
            Throw New ApplicationException("ErrChk : " & ErrStr & e.Message)
        Finally
            ' Con is still Nothing if GetConnection failed, so it is checked before its state is
            ' read.
            If Not Con Is Nothing AndAlso Not Con.State = ConnectionState.Closed Then Con.Close()
        End Try
    End Function
    ''' <summary>
    ''' Builds one regular-weight tax row. Column widths and row size are copied from rowSample so
    ''' that added rows line up with the designed columns. Keep it in step with GetTotalRow, which
    ''' differs only in font weight.
    ''' </summary>
    Public Function GetRow() As DevExpress.XtraReports.UI.XRTableRow
        Dim srow As New DevExpress.XtraReports.UI.XRTableRow
        Dim font As New Font("Tahoma", 9, FontStyle.Regular)

        Dim sCell As DevExpress.XtraReports.UI.XRTableCell

        Try

            ' The font is set on the row and again on each cell, so every cell shows the regular
            ' weight even where a cell's own style could differ.
            srow.Font = font
            srow.Height = Me.RPrint.rowSample.Height
            srow.Width = Me.RPrint.rowSample.Width

            'Cell 1

            sCell = New DevExpress.XtraReports.UI.XRTableCell()
            ' Cell widths are copied one index at a time from rowSample, so rowSample must have at
            ' least four cells. Otherwise Cells(3) throws.
            sCell.Width = Me.RPrint.rowSample.Cells(0).Width
            sCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
            ' No top border is drawn. Each added row relies on the bottom border of the row above
            ' it, so stacked rows show a single dividing line.
            sCell.Borders = BorderSide.Left Or BorderSide.Right Or BorderSide.Bottom
            sCell.BorderColor = System.Drawing.SystemColors.AppWorkspace
            sCell.Font = font

            srow.Cells.Add(sCell)


            'Cell 2
            sCell = New DevExpress.XtraReports.UI.XRTableCell()
            sCell.Width = Me.RPrint.rowSample.Cells(1).Width

            sCell.Font = font
            sCell.BorderColor = System.Drawing.SystemColors.AppWorkspace
            sCell.Borders = BorderSide.Left Or BorderSide.Right Or BorderSide.Bottom
            sCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
            srow.Cells.Add(sCell)

            'Cell 3
            sCell = New DevExpress.XtraReports.UI.XRTableCell()
            sCell.Width = Me.RPrint.rowSample.Cells(2).Width

            sCell.Font = font
            sCell.BorderColor = System.Drawing.SystemColors.AppWorkspace
            sCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
            sCell.Borders = BorderSide.Left Or BorderSide.Right Or BorderSide.Bottom

            srow.Cells.Add(sCell)

            'Cell 4
            sCell = New DevExpress.XtraReports.UI.XRTableCell()
            sCell.Width = Me.RPrint.rowSample.Cells(3).Width

            sCell.Font = font
            sCell.BorderColor = System.Drawing.SystemColors.AppWorkspace
            sCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
            sCell.Borders = BorderSide.Left Or BorderSide.Right Or BorderSide.Bottom
            srow.Cells.Add(sCell)

            Return srow

        Catch ex As Exception
            ' Rethrows to CreatePrint, whose Catch block adds the stage marker to the message.
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Builds a row with the same widths, borders and alignments as GetRow, but in bold Tahoma 9.
    ''' CreatePrint uses it once, for the Total row under the tax rows.
    ''' </summary>
    Public Function GetTotalRow() As DevExpress.XtraReports.UI.XRTableRow
        Dim srow As New DevExpress.XtraReports.UI.XRTableRow
        Dim font As New Font("Tahoma", 9, FontStyle.Bold)

        Dim sCell As DevExpress.XtraReports.UI.XRTableCell

        Try

            srow.Font = font
            srow.Height = Me.RPrint.rowSample.Height
            srow.Width = Me.RPrint.rowSample.Width

            'Cell 1

            sCell = New DevExpress.XtraReports.UI.XRTableCell()
            sCell.Width = Me.RPrint.rowSample.Cells(0).Width
            ' The first cell is left-aligned for the label. The three amount cells are
            ' right-aligned so the figures line up with the rows above.
            sCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
            sCell.Borders = BorderSide.Left Or BorderSide.Right Or BorderSide.Bottom
            sCell.BorderColor = System.Drawing.SystemColors.AppWorkspace
            sCell.Font = font

            srow.Cells.Add(sCell)


            'Cell 2
            sCell = New DevExpress.XtraReports.UI.XRTableCell()
            sCell.Width = Me.RPrint.rowSample.Cells(1).Width

            sCell.Font = font
            sCell.BorderColor = System.Drawing.SystemColors.AppWorkspace
            sCell.Borders = BorderSide.Left Or BorderSide.Right Or BorderSide.Bottom
            sCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
            srow.Cells.Add(sCell)

            'Cell 3
            sCell = New DevExpress.XtraReports.UI.XRTableCell()
            sCell.Width = Me.RPrint.rowSample.Cells(2).Width

            sCell.Font = font
            sCell.BorderColor = System.Drawing.SystemColors.AppWorkspace
            sCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
            sCell.Borders = BorderSide.Left Or BorderSide.Right Or BorderSide.Bottom

            srow.Cells.Add(sCell)

            'Cell 4
            sCell = New DevExpress.XtraReports.UI.XRTableCell()
            sCell.Width = Me.RPrint.rowSample.Cells(3).Width

            sCell.Font = font
            sCell.BorderColor = System.Drawing.SystemColors.AppWorkspace
            sCell.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
            sCell.Borders = BorderSide.Left Or BorderSide.Right Or BorderSide.Bottom
            srow.Cells.Add(sCell)

            Return srow

        Catch ex As Exception
            Throw ex
        End Try
    End Function

#Region " Properties "
    ''' <summary>
    ''' The property accessors only store and return their backing fields, with no checks. Any value
    ''' set here is used unchanged by CreatePrint.
    ''' </summary>
    Public Property FilePath() As String Implements Shopaid.Interfaces.IISPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal Value As String)
            Print_FilePath = Value
        End Set
    End Property

    Public Property Mode() As String Implements Shopaid.Interfaces.IISPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal Value As String)
            Print_Mode = Value
        End Set
    End Property

    ''' <summary>
    ''' StoreCode is passed to the query as SCode, so it decides whose transaction is loaded.
    ''' </summary>
    Public Property StoreCode() As Integer Implements Shopaid.Interfaces.IISPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal Value As Integer)
            Print_StoreCode = Value
        End Set
    End Property

    Public Property TerminalNumber() As Integer Implements Shopaid.Interfaces.IISPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TerminalNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' TransactionDate is passed to the query as BDate and is also printed in the date label.
    ''' </summary>
    Public Property TransactionDate() As Date Implements Shopaid.Interfaces.IISPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal Value As Date)
            Print_TransactionDate = Value
        End Set
    End Property

    Public Property TransactionNumber() As Integer Implements Shopaid.Interfaces.IISPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TransactionNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' TransactionSeries goes to the query as BSeries and forms the prefix of the printed number
    ''' and the report name.
    ''' </summary>
    Public Property TransactionSeries() As String Implements Shopaid.Interfaces.IISPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal Value As String)
            Print_TransactionSeries = Value
        End Set
    End Property

    Public Property Type() As String Implements Shopaid.Interfaces.IISPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal Value As String)
            Print_Type = Value
        End Set
    End Property
#End Region

End Class
