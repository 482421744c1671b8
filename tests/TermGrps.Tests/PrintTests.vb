Imports C1.C1PrintDocument
Imports C1.Win.C1PrintPreview
Imports TermGrps

''' <summary>
''' Drives each report of the print form against the sample data served by the collection's fixture,
''' then checks the texts the preview document holds, page by page and row by row. Every test runs
''' its body on the single window thread through Ui.Run and shares one print form, so each test
''' first sets the selection globals, mostly through Pick, then calls a print method and reads its
''' result back through Shown. Rows are found by the text of one cell and compared left to right, so
''' column order is part of each assertion. Tests that change the service address or the printer
''' restore them in Finally blocks, so later tests in the collection still reach both.
''' </summary>
<Collection("ui")>
Public Class PrintTests

    ''' <summary>
    ''' One print form serves every test in the class, so each test sets all the globals it relies
    ''' on before printing.
    ''' </summary>
    Private Shared ReadOnly prt As TermGrpsPrint = MakePrint()

    Private Shared Function MakePrint() As TermGrpsPrint
        Dim p As TermGrpsPrint = Nothing
        ' The form is built through Ui.Run so it belongs to the same thread as every later call on
        ' it; Run blocks until the action ends, so p is set before it is returned.
        Ui.Run(Sub() p = New TermGrpsPrint)
        Return p
    End Function

    <Fact>
    Public Sub VenueList_PrintsOneRowPerVenueOfTheChosenGroup()
        Ui.Run(Sub()
                   ' With odx 1 and gdx 1 the report should take the second group of the second
                   ' org, this one-venue group; its balance 1234.5 and cash 2 must print as
                   ' 1,234.50 and 2.00.
                   Dim one As New wsSOLVARA.grpinfo With {.grp = "G1", .nvn = 1, .ven = {New wsSOLVARA.veninfo With {.lid = 7, .org = "O2", .grp = "G1", .ven = "SOLO", .typ = "T", .bal = 1234.5, .csh = 2, .acc = "A7", .pin = "P7", .flg = 3}}}
                   Dim several As New wsSOLVARA.grpinfo With {.grp = "G2", .nvn = 3, .ven = {
                       New wsSOLVARA.veninfo With {.lid = 8, .ven = "FIRST"}, New wsSOLVARA.veninfo With {.lid = 9, .ven = "SECOND"}, New wsSOLVARA.veninfo With {.lid = 10, .ven = "THIRD"}}}
                   cy = New wsSOLVARA.Community With {.org = {New wsSOLVARA.orginfo With {.org = "O1", .grp = {several}}, New wsSOLVARA.orginfo With {.org = "O2", .grp = {several, one}}}}
                   cmy = "C" : org = "O2" : grp = "G1" : ven = "" : InLocale = True : exc = "EUR" : NoPreview = False
                   odx = 1 : gdx = 1
                   prt.printVenueList()
                   Dim page As List(Of RenderItem) = Shown(prt).Pages(0)
                   Assert.StartsWith("C:O2:G1 EUR VENUE LISTING Dated: ", Texts(page)(0))
                   ' Row gathers every text at the height of SOLO, so this fixes the whole column
                   ' order of a venue line.
                   Assert.Equal({"O2", "G1", "SOLO", "7", "T", "1,234.50", "2.00", "A7", "P7", "3"}, Row(page, "SOLO"))

                   ' Index 0 of the same org is the three-venue group; its rows must be 0.15
                   ' apart, one line each, and the other group's venue must not appear.
                   gdx = 0
                   prt.printVenueList()
                   page = Shown(prt).Pages(0)
                   Dim ys As List(Of Single) = {"FIRST", "SECOND", "THIRD"}.Select(Function(v) page.First(Function(i) i.Text = v).Y).ToList()
                   Assert.Equal(0.15F, ys(1) - ys(0), 3)
                   Assert.Equal(0.15F, ys(2) - ys(1), 3)
                   Assert.DoesNotContain("SOLO", Texts(page))
               End Sub)
    End Sub

    <Fact>
    Public Sub Transactions_ListsRowsAndTotals_ConvertedToDollarsOutsideTheLocale()
        Ui.Run(Sub()
                   ' Org 0, group 0, every venue (lid 0) over two days, in local currency.
                   Pick(0, 0, 0, "2026-12-01", "2026-12-02", True)
                   prt.printTransactions()
                   Dim page As List(Of RenderItem) = Shown(prt).Pages(0)
                   Assert.Contains("TRANSACTION Dated: 2026-12-01 thru 2026-12-02", Texts(page))
                   Assert.Contains("BRAVO:NORTH:CITY EUR", Texts(page))
                   Assert.Equal({"ASC", "Ascot", "2026-12-01", "A1003", "1", "1.10", "5.00", "WIN", "4", "50.00", "0.00", "0.00", "---", "---", "R", "0", "H", "HARBOUR", "", "1"}, Row(page, "A1003"))
                   ' Only the totals use the bold font f8b, so filtering on that font yields the
                   ' three totals in order.
                   Assert.Equal({"159.00", "177.00", "24.00"}, page.Where(Function(i) i.Font Is f8b).Select(Function(i) i.Text))

                   ' Outside the locale each amount is expected at 1.1 times its local value:
                   ' 50.00 becomes 55.00, and the totals 159.00, 177.00 and 24.00 become 174.90,
                   ' 194.70 and 26.40, with $US in the header instead of EUR.
                   InLocale = False
                   prt.printTransactions()
                   page = Shown(prt).Pages(0)
                   Assert.Contains("BRAVO:NORTH:CITY $US", Texts(page))
                   Assert.Equal("55.00", Row(page, "A1003")(9))
                   Assert.Equal({"174.90", "194.70", "26.40"}, page.Where(Function(i) i.Font Is f8b).Select(Function(i) i.Text))
               End Sub)
    End Sub

    <Fact>
    Public Sub Transactions_Put45RowsOnAPage_AndNumberEachPageFromOne()
        Ui.Run(Sub()
                   ' Group 1 of org 0 holds the 46 bets the fixture adds at PIER on 2026-10-01,
                   ' one more than a page takes.
                   Pick(0, 1, 0, "2026-10-01", "2026-10-01", True)
                   prt.printTransactions()
                   Dim pages As List(Of List(Of RenderItem)) = Shown(prt).Pages
                   Assert.Equal(2, pages.Count)
                   Assert.Contains("TRANSACTION Dated: 2026-10-01", Texts(pages(1)))
                   ' The last cell is the row number on its page: the 45th row ends page one, and
                   ' the 46th starts page two at 1, under a repeated date heading.
                   Assert.Equal("45", Row(pages(0), "P45").Last())
                   Assert.Equal("1", Row(pages(1), "P46").Last())
                   ' 46 bets of 2 each make the 92.00 total, which follows the last row on page
                   ' two.
                   Assert.Contains("92.00", Texts(pages(1)))
               End Sub)
    End Sub

    <Fact>
    Public Sub Reports_WithoutRows_PrintTheNotice()
        Ui.Run(Sub()
                   ' Org 1 has no transactions in this range, so the notice is the only text on
                   ' the page.
                   Pick(1, 0, 0, "2026-12-01", "2026-12-02", True)
                   prt.printTransactions()
                   Assert.Equal({"NO TRANSACTIONS RETURNED!"}, Texts(Shown(prt).Pages(0)))
               End Sub)
    End Sub

    <Fact>
    Public Sub VenueSummary_SumsEachVenue_AndTotals()
        Ui.Run(Sub()
                   Pick(0, 0, 0, "2026-12-01", "2026-12-02", True)
                   prt.printTransactionVenue()
                   Dim page As List(Of RenderItem) = Shown(prt).Pages(0)
                   ' Each venue line reads bets, pays, count and bets divided by count: HARBOUR
                   ' 114.00 / 3 = 38.00 and MARKET 45.00 / 2 = 22.50.
                   Assert.Equal({"HARBOUR", "114.00", "150.00", "3.00", "38.00"}, Row(page, "HARBOUR"))
                   Assert.Equal({"MARKET", "45.00", "27.00", "2.00", "22.50"}, Row(page, "MARKET"))
                   ' The totals line has no label, so it is found by its first figure; 159.00 / 5
                   ' = 31.80.
                   Assert.Equal({"159.00", "177.00", "5", "31.80"}, Row(page, "159.00"))
               End Sub)
    End Sub

    <Fact>
    Public Sub DateSummary_SumsEachDate_OutsideTheLocaleInDollars()
        Ui.Run(Sub()
                   ' The same range outside the locale, so each date sums in dollars: 115.50 / 3 =
                   ' 38.50, 59.40 / 2 = 29.70 and totals 174.90 / 5 = 34.98.
                   Pick(0, 0, 0, "2026-12-01", "2026-12-02", False)
                   prt.printTransactionDate()
                   Dim page As List(Of RenderItem) = Shown(prt).Pages(0)
                   Assert.Equal({"2026-12-01", "115.50", "194.70", "3.00", "38.50"}, Row(page, "2026-12-01"))
                   Assert.Equal({"2026-12-02", "59.40", "0.00", "2.00", "29.70"}, Row(page, "2026-12-02"))
                   Assert.Equal({"174.90", "194.70", "5", "34.98"}, Row(page, "174.90"))
               End Sub)
    End Sub

    <Fact>
    Public Sub CashReport_SummarisesCashInAndOut_WithTheListOnItsOwnPages()
        Ui.Run(Sub()
                   ' The cash report covers a single venue, picked by its lid.
                   Pick(0, 0, 9000001, "2026-12-01", "2026-12-02", True)
                   ' False leaves out the transaction list, so the summary fits on one page.
                   prt.printCashReport(False)
                   Dim pages As List(Of List(Of RenderItem)) = Shown(prt).Pages
                   Assert.Equal(1, pages.Count)
                   Dim t As List(Of String) = Texts(pages(0))
                   ' The value is the second text on the line of a padded label, so each label
                   ' must match with its trailing spaces.
                   Dim value As Func(Of String, String) = Function(label) Row(pages(0), label)(1)
                   Assert.Equal("10.00", value("Pre Dated Refund "))
                   Assert.Equal("64.00", value("Pre Dated Payout "))
                   Assert.Equal("114.00", value("Bets struck      "))
                   Assert.Equal("24.00", value("Refunded         "))
                   Assert.Equal("0.00", value("Paid             "))
                   Assert.Equal({"Totals           ", "114.00", "98.00"}, Row(pages(0), "Totals           "))
                   Assert.Equal("4.90", value("Tax Held         "))
                   ' The figures agree with 114.00 in, less 98.00 out (10.00 + 64.00 + 24.00 +
                   ' 0.00), plus 4.90 tax held, giving 20.90.
                   Assert.Contains("Cash Difference = 20.90", t)

                   ' True adds the five transactions on a page of their own, which pushes the
                   ' summary to page two.
                   prt.printCashReport(True)
                   pages = Shown(prt).Pages
                   Assert.Equal(2, pages.Count)
                   Assert.Equal({"A1001", "A1002", "A1003", "A1004", "A1007"}, Texts(pages(0)).Where(Function(s) s.StartsWith("A10")))
                   Assert.Contains("Cash Difference = 20.90", Texts(pages(1)))
               End Sub)
    End Sub

    <Fact>
    Public Sub DayReport_SumsByStatusSportPoolAndTrack_WithTheirNames()
        Ui.Run(Sub()
                   Pick(0, 0, 0, "2026-12-01", "2026-12-02", True)
                   prt.printDayReport()
                   Dim page As List(Of RenderItem) = Shown(prt).Pages(0)
                   Assert.Equal({"Amount", "30", "50", "79", "159"}, Row(page, "Amount").Take(5))
                   Assert.Equal({"Count", "1", "1", "3", "5"}, Row(page, "Count").Take(5))
                   Assert.Equal({"H", "Horses", "114", "150", "3", "38"}, Row(page, "Horses"))
                   Assert.Equal({"G", "Greyhounds", "15", "27", "1", "15"}, Row(page, "Greyhounds"))
                   Assert.Equal({"EX", "EX", "40", "150", "1", "40"}, Row(page, "EX"))
                   Assert.Equal({"ASC", "Ascot (GB)", "114", "150", "3", "38"}, Row(page, "Ascot (GB)"))
                   Assert.Equal({"VIN", "Vincennes (FR)", "30", "0", "1", "30"}, Row(page, "Vincennes (FR)"))
               End Sub)
    End Sub

    <Fact>
    Public Sub Report_WhenTheBackEndDoesNotAnswer_ShowsItsMessage()
        Ui.Run(Sub()
                   Pick(0, 0, 0, "2026-12-01", "2026-12-02", True)
                   Dim url As String = wsd.Url
                   ' Nothing is expected to answer on port 1 of localhost, so the report's service
                   ' call fails.
                   wsd.Url = "http://localhost:1/Service1.asmx"
                   Dim msg As String = ""
                   Try
                       ' Zero steps left means one Question dialog showed and was dismissed: the
                       ' failure is reported in a dialog and not thrown.
                       Assert.Equal(0, Answering(Sub() prt.printTransactions(), Sub(q) msg = Dismiss(q)))
                   Finally
                       ' Restored in Finally so the later tests in the collection reach the server
                       ' again.
                       wsd.Url = url
                   End Try
                   Assert.StartsWith("PRINT EXCEPTION" & vbNewLine & vbNewLine, msg)
               End Sub)
    End Sub

    <Fact>
    Public Sub PreviewWindow_PrintsOrSaysNoPrinter_Zooms_AndCloses_NoPreviewPrintsDirectly()
        Ui.Run(Sub()
                   Pick(0, 0, 0, "2026-12-01", "2026-12-02", True)
                   prt.printTransactionDate()
                   Dim doc As C1PrintDocument = Shown(prt)
                   Assert.True(prt.Visible)
                   Application.DoEvents()        ' the preview draws its pages, as the user sees them
                   Dim pdfs As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
                   Dim before As Integer = If(IO.Directory.Exists(pdfs), IO.Directory.GetFiles(pdfs).Length, 0)
                   ' The print button should send the shown document to the printer, which writes
                   ' a new file into the PDF folder of the user's profile; the count taken before
                   ' the click tells a new file apart.
                   Ctl(Of Button)(prt, "btnPrint").PerformClick()
                   Assert.Same(doc, C1PrintDocument.LastPrinted)
                   Dim waited As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
                   ' The file can appear after the click returns, so the loop polls for up to 30
                   ' seconds.
                   Do Until IO.Directory.Exists(pdfs) AndAlso IO.Directory.GetFiles(pdfs).Length > before OrElse waited.Elapsed.TotalSeconds > 30
                       Threading.Thread.Sleep(200)
                   Loop
                   Assert.True(IO.Directory.GetFiles(pdfs).Length > before, "no PDF from the printer after PRINT")
                   Dim bar As TrackBar = Ctl(Of TrackBar)(prt, "tBar")
                   bar.Value = 150
                   ' Setting Value in code does not raise Scroll in Windows Forms, so the private
                   ' handler is called through reflection; a value of 150 maps to a zoom factor of
                   ' 1.5.
                   GetType(TermGrpsPrint).GetMethod("tBar_Scroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(prt, {bar, EventArgs.Empty})
                   Assert.Equal(1.5F, Ctl(Of C1PrintPreview)(prt, "vp").PreviewPane.ZoomFactor)


                   Dim printer As Drawing.Printing.PrinterSettings = Ctl(Of C1PrintPreview)(prt, "vp").PageSettings.PrinterSettings
                   Dim name As String = printer.PrinterName
                   printer.PrinterName = ""      ' no printer (under Mono an unknown name cannot be set)
                   ' Cleared so that the Null assertion below shows the click printed nothing.
                   C1PrintDocument.LastPrinted = Nothing
                   Dim msg As String = ""
                   Try
                       Answering(Sub() Ctl(Of Button)(prt, "btnPrint").PerformClick(), Sub(q) msg = Dismiss(q))
                   Finally
                       ' The real printer name comes back even if the dialog step fails.
                       printer.PrinterName = name
                   End Try
                   Assert.Equal(vbNewLine & vbNewLine & vbNewLine & "PRINTER" & vbNewLine & vbNewLine & "NOT AVAILABLE!", msg)
                   Assert.Null(C1PrintDocument.LastPrinted)

                   Ctl(Of Button)(prt, "btnClose").PerformClick()
                   Assert.False(prt.Visible)

                   ' With NoPreview set, the report goes straight to the printer and the form
                   ' stays hidden; Pick resets NoPreview to False, so the flag does not carry into
                   ' later tests.
                   NoPreview = True
                   prt.printVenueList()
                   Assert.False(prt.Visible)
                   Assert.Contains("HARBOUR", Texts(C1PrintDocument.LastPrinted.Pages(0)))
               End Sub)
    End Sub

End Class
