''' <summary>
''' Prints the reports tab's summary and detail reports to PDF and checks their text against known
''' sums. Print removes older report files from the temp folder, clicks the print button, converts
''' the new PDF with pdftotext and returns its text. Lines collapses that layout text into
''' single-spaced lines, so rows can be compared as strings. Each test loads the sample entries plus
''' one travel expense through AddReportData, changes the report settings on the main window, and
''' asserts on the lines after the column header or on the Messages.
''' </summary>
Public Class ReportTests
    ''' <summary>
    ''' Three categories, two payment types over two months: the sample entries and a business,
    ''' deductible trip.
    ''' </summary>
    Private Sub AddReportData()
        AddSampleData()
        ' Travel becomes category 3, and its one entry is -30 on payment type 2 with both flags
        ' set.
        Exec("INSERT INTO Categories(Category,IsDeleted) VALUES('Travel',0);" &
             "INSERT INTO Expenses(DatePaid,CatUID,PayUID,Amount,Business,TaxDed,Note,Imported) VALUES('2026/02/10',3,2,-30,1,1,'Train','')")
        Forms.frmMain.LoadHist()
        Forms.frmMain.TC.SelectedTab = Forms.frmMain.tabReports
    End Sub

    ''' <summary>
    ''' Clicks Print and returns the text of the report it wrote, or "" when it wrote none.
    ''' </summary>
    Private Function Print() As String
        Dim sTmp As String = Path.GetTempPath()
        ' Old report files are removed first, so a match afterwards is the file this click wrote,
        ' and no match means no report.
        For Each sOld As String In Directory.GetFiles(sTmp, "ezT*.pdf")
            File.Delete(sOld)
        Next
        Forms.frmMain.ButtonX2.PerformClick()
        Dim sPdf As String = Directory.GetFiles(sTmp, "ezT*.pdf").FirstOrDefault
        If sPdf Is Nothing Then Return ""
        ' pdftotext -layout writes the text to standard output. Reading it to the end before
        ' WaitForExit keeps the child process from blocking on a full pipe.
        Dim p As Process = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & sPdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim sText As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return sText
    End Function

    Private Function Lines(ByVal sText As String) As String()
        ' Splits on line feeds and form feeds, squeezes runs of spaces to one, and drops empty
        ' lines; a line of only spaces becomes empty and is dropped too.
        Return sText.Split({vbLf, vbFormFeed}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) String.Join(" ", l.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))).Where(Function(l) l <> "").ToArray
    End Function

    <Fact>
    Public Sub SummaryByCategoryListsGroupSumsAndTotalForTheSettings()
        UI.Run(Sub()
                   StartProgram()
                   AddReportData()
                   With Forms.frmMain
                       Dim asText As String() = Lines(Print())
                       Assert.Contains("Summary - Category", asText)
                       Assert.Contains("Start: 1/5/2026", asText)
                       Assert.Contains("Deposits & Credits: No", asText)
                       ' Deposits are left out by default: Fuel 40, Office 120.50 + 60 = 180.50
                       ' and Travel 30, for a total of 250.50.
                       Assert.Equal({"Category Amount", "Fuel ($40.00)", "Office ($180.50)", "Travel ($30.00)", "Total: ($250.50)"}, asText.SkipWhile(Function(l) l <> "Category Amount").ToArray)

                       .radInclude.Checked = True
                       asText = Lines(Print())
                       ' Including deposits adds the 500 refund to Fuel, giving 500 - 40 = 460 and
                       ' a total of 249.50.
                       Assert.Equal({"Fuel $460.00", "Office ($180.50)", "Travel ($30.00)", "Total: $249.50"}, asText.SkipWhile(Function(l) l <> "Category Amount").Skip(1).ToArray)

                       .chkBusiness.Checked = True
                       asText = Lines(Print())
                       Assert.Contains("Business: Yes", asText)
                       ' Business only drops Fuel, and Office keeps just the 120.50 business
                       ' entry.
                       Assert.Equal({"Office ($120.50)", "Travel ($30.00)", "Total: ($150.50)"}, asText.SkipWhile(Function(l) l <> "Category Amount").Skip(1).ToArray)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub SummaryByPaymentTypeWithDepositsOnlyAndFlagsCombined()
        UI.Run(Sub()
                   StartProgram()
                   AddReportData()
                   With Forms.frmMain
                       .radType.Checked = True
                       Dim asText As String() = Lines(Print())
                       Assert.Contains("Summary - Payment Type", asText)
                       ' By payment type: Cash is 40 + 60 = 100 and the other type 120.50 + 30 =
                       ' 150.50.
                       Assert.Equal({"Description Amount", "Cash ($100.00)", "Visa ($150.50)", "Total: ($250.50)"}, asText.SkipWhile(Function(l) l <> "Description Amount").ToArray)

                       .radDeposits.Checked = True
                       asText = Lines(Print())
                       Assert.Equal({"Visa $500.00", "Total: $500.00"}, asText.SkipWhile(Function(l) l <> "Description Amount").Skip(1).ToArray)

                       .radExclude.Checked = True
                       .chkBusiness.Checked = True
                       .chkDeduct.Checked = True
                       ' The AND/OR switch is enabled once both flags are ticked. Off, a row needs
                       ' either flag (Cash 60, and 120.50 + 30 on the other type); on, a row needs
                       ' both, which only the 30 trip has.
                       Assert.True(.sbAndOr.Enabled)
                       .sbAndOr.Value = False
                       asText = Lines(Print())
                       Assert.Equal({"Cash ($60.00)", "Visa ($150.50)", "Total: ($210.50)"}, asText.SkipWhile(Function(l) l <> "Description Amount").Skip(1).ToArray)
                       .sbAndOr.Value = True
                       asText = Lines(Print())
                       Assert.Equal({"Visa ($30.00)", "Total: ($30.00)"}, asText.SkipWhile(Function(l) l <> "Description Amount").Skip(1).ToArray)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub DetailByCategoryListsRowsWithSubTotalsTotalAndPageNumber()
        UI.Run(Sub()
                   StartProgram()
                   AddReportData()
                   With Forms.frmMain
                       .radDetail.Checked = True
                       .radInclude.Checked = True
                       Dim asText As String() = Lines(Print())
                       Assert.Contains("Detail Report", asText)
                       ' Rows are grouped by category with a subtotal after each group, then the
                       ' grand total and the page number.
                       Assert.Equal({"Date Category Payment Type Amount Business Tax Ded Note",
                                     "01/05/2026 Fuel Cash ($40.00) Shell station",
                                     "02/20/2026 Fuel Visa $500.00 Refund",
                                     "SUB-TOTAL: $460.00",
                                     "01/10/2026 Office Visa ($120.50) Yes Printer paper",
                                     "02/03/2026 Office Cash ($60.00) Yes Desk lamp",
                                     "SUB-TOTAL: ($180.50)",
                                     "02/10/2026 Travel Visa ($30.00) Yes Yes Train",
                                     "SUB-TOTAL: ($30.00)",
                                     "TOTAL: $249.50",
                                     "Page: 1"}, asText.SkipWhile(Function(l) Not l.StartsWith("Date ")).ToArray)

                       ' rows down to the foot of the page put the closing lines on the next one
                       For i As Integer = 1 To 42
                           ' Forty-two more 1.00 tickets in Travel raise its subtotal to 30 + 42 =
                           ' 72 and change the total to 249.50 - 42 = 207.50, both printed on page
                           ' 2.
                           Exec("INSERT INTO Expenses(DatePaid,CatUID,PayUID,Amount,Business,TaxDed,Note,Imported) VALUES('2026/02/11',3,2,-1,0,0,'Ticket','')")
                       Next
                       asText = Lines(Print())
                       Assert.Equal({"Page: 1", "SUB-TOTAL: ($72.00)", "TOTAL: $207.50", "Page: 2"}, asText.Skip(asText.Length - 4).ToArray)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub InvertedRangeAndNoMatchingRowsWriteNoReport()
        UI.Run(Sub()
                   StartProgram()
                   AddReportData()
                   With Forms.frmMain
                       ' A start after the last entry makes an invalid range. Deposits only with
                       ' the business flag then matches no row in either report style, and no file
                       ' is written.
                       .dtStart.Value = #3/1/2026#
                       Assert.Equal("", Print())
                       .dtStart.Value = #1/1/2026#
                       .radDeposits.Checked = True
                       .chkBusiness.Checked = True
                       Assert.Equal("", Print())
                       .radDetail.Checked = True
                       Assert.Equal("", Print())
                       Assert.Equal({"Invalid date range selected!", "No records found that match report parameters!", "No records found that match report parameters!"}, Messages.ToArray)

                       ' without the logo beside the program each report says why it is not written
                       Dim sLogo As String = Path.Combine(Application.StartupPath, "logo.png")
                       .chkBusiness.Checked = False
                       .radInclude.Checked = True
                       ' The logo is moved back in Finally, so a failing print cannot leave it
                       ' missing. Each of the two prints adds one message, giving five in all.
                       File.Move(sLogo, sLogo & ".away")
                       Try
                           Print()
                           .radSummary.Checked = True
                           Print()
                       Finally
                           File.Move(sLogo & ".away", sLogo)
                       End Try
                       Assert.Equal(5, Messages.Count)
                   End With
               End Sub)
    End Sub
End Class
