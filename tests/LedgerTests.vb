''' <summary>
''' Tests the main window's ledger grid over the four sample entries: listing order, record count
''' and total, adding, editing and deleting entries, filtering, sorting and export. Each test opens
''' the program and sets OnDialog to a handler that drives the entry, filter or sort form shown by
''' the next click. It then checks PanelRecords, the grid, the Expenses table through Scalar and the
''' collected Messages. Stored amounts are signed, so an expense typed as 25.5 is kept as -25.5.
''' </summary>
Public Class LedgerTests
    Private Function FirstNote() As String
        ' Trimmed so spaces around the note in the cell do not affect comparisons.
        Return Forms.frmMain.DataGrid.Rows(0).Cells("Note").Value.ToString.Trim
    End Function

    <Fact>
    Public Sub LedgerListsNewestFirstWithCountAndSum()
        UI.Run(Sub()
                   StartProgram()
                   AddSampleData()
                   With Forms.frmMain
                       ' Newest first: the refund, the latest of the four entries, heads the list.
                       Assert.Equal("Refund", FirstNote())
                       Assert.Equal("4", .PanelRecords.Text)
                       .chkSum.Value = True
                       ' The sum is 500 - 120.50 - 40 - 60 = 279.50, and it appears only while
                       ' chkSum is on.
                       Assert.Equal(FormatCurrency(279.5), .PanelTotal.Text)
                       .chkSum.Value = False
                       Assert.Equal("", .PanelTotal.Text)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub NewEntryIsStoredAsExpenseAndFormStaysOpenCleared()
        Dim bCleared As Boolean
        UI.Run(Sub()
                   StartProgram()
                   ' with no categories yet the entry is refused
                   OnDialog = Sub(f)
                                  DirectCast(f, frmPayment).cmdSaveExp.PerformClick()
                                  DirectCast(f, frmPayment).cmdClose.PerformClick()
                              End Sub
                   Forms.frmMain.cmdNew.PerformClick()
                   Assert.Equal({"No category selected!"}, Messages.ToArray)
                   AddSampleData()
                   OnDialog = Sub(f)
                                  Dim p As frmPayment = DirectCast(f, frmPayment)
                                  ' The find boxes select by partial text: 'ff' reaches the
                                  ' category with UID 2 and 'vis' the payment type with UID 2, as
                                  ' the stored row below shows.
                                  p.txtCatFind.Text = "ff"
                                  p.txtPayFind.Text = "vis"
                                  p.diExpDate.Value = #3/1/2026#
                                  p.dblAmount.Value = 25.5
                                  p.chkBusiness.Checked = True
                                  p.txtNote.Text = "Pens"
                                  ' The typed 25.5 is stored as -25.5. After saving, the form
                                  ' stays open with the amount and note cleared for the next
                                  ' entry.
                                  p.cmdSaveExp.PerformClick()
                                  bCleared = p.Visible AndAlso p.dblAmount.Value = 0 AndAlso p.txtNote.Text = ""
                                  p.cmdClose.PerformClick()
                              End Sub
                   Forms.frmMain.cmdNew.PerformClick()
                   Assert.True(bCleared)
                   Assert.Contains("Saved...", Messages)
                   Assert.Equal("5", Forms.frmMain.PanelRecords.Text)
                   ' LIKE with a trailing wildcard still matches if the stored note has text after
                   ' the typed one.
                   Assert.Equal("2026/03/01|2|2|-25.5|1|0", Scalar("SELECT DatePaid||'|'||CatUID||'|'||PayUID||'|'||Amount||'|'||Business||'|'||TaxDed FROM Expenses WHERE Note LIKE 'Pens%'"))
               End Sub)
    End Sub

    <Fact>
    Public Sub EditFillsFormFromRowAndUpdatesIt()
        Dim sShown As String = ""
        UI.Run(Sub()
                   StartProgram()
                   AddSampleData()
                   With Forms.frmMain
                       ' Row 1 is the second newest entry, the desk lamp purchase.
                       .DataGrid.CurrentCell = .DataGrid.Rows(1).Cells(1)
                       OnDialog = Sub(f)
                                      Dim p As frmPayment = DirectCast(f, frmPayment)
                                      ' Records what the form shows for that row: the stored -60
                                      ' appears as 60, with the deposit box clear and the
                                      ' deduction box ticked.
                                      sShown = p.CatGrid.CurrentRow.Cells(1).Value & "|" & p.PayGrid.CurrentRow.Cells(1).Value & "|" & p.diExpDate.Value.ToString("yyyy/MM/dd") & "|" & p.dblAmount.Value & "|" & p.chkDeposit.Checked & "|" & p.chkDeduct.Checked & "|" & p.txtNote.Text.Trim
                                      p.dblAmount.Value = 65
                                      p.cmdSaveExp.PerformClick()
                                  End Sub
                       .cmdEdit.PerformClick()
                       Assert.Equal("Office|Cash|2026/02/03|60|False|True|Desk lamp", sShown)
                       ' Unlike a new entry, an edit closes the form after saving, and the grid
                       ' row shows the new signed amount.
                       Assert.False(Forms.frmPayment.Visible)
                       Assert.Equal(-65.0, CDbl(Scalar("SELECT Amount FROM Expenses WHERE Note='Desk lamp'")))
                       Assert.Equal(FormatCurrency(-65), .DataGrid.Rows(1).Cells("Amount").FormattedValue)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub DeleteRemovesSelectedRowsAfterConfirmation()
        UI.Run(Sub()
                   StartProgram()
                   AddSampleData()
                   With Forms.frmMain
                       ' Rows 0 and 2 in newest-first order are the refund and the printer paper.
                       .DataGrid.ClearSelection()
                       .DataGrid.Rows(0).Selected = True
                       .DataGrid.Rows(2).Selected = True
                       ' With bAnswerYes False the delete confirmation is declined and nothing
                       ' goes; with True both selected rows are deleted.
                       bAnswerYes = False
                       .cmdDelete.PerformClick()
                       Assert.Equal(4L, Scalar("SELECT COUNT(*) FROM Expenses"))
                       bAnswerYes = True
                       .cmdDelete.PerformClick()
                       Assert.Contains("2 record(s) deleted.", Messages)
                       Assert.Equal("2", .PanelRecords.Text)
                       Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM Expenses WHERE Note IN ('Refund','Printer paper')"))
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub FilterByCategoryIsKeptClearedAndSwitchedOff()
        Dim bReopened As Boolean
        UI.Run(Sub()
                   StartProgram()
                   With Forms.frmMain
                       ' on an empty ledger the dialog Sets without dates and opens again
                       OnDialog = Sub(f) DirectCast(f, frmFilter).Save.PerformClick()
                       .cmdFilter.PerformClick()
                       .cmdFilter.PerformClick()
                       ' Two Sets on an empty ledger leave no filter text.
                       Assert.Equal("", gsFilter)
                       AddSampleData()

                       ' the switch turned on with no saved filter opens the dialog
                       OnDialog = Sub(f)
                                      Dim ff As frmFilter = DirectCast(f, frmFilter)
                                      ff.chkCategory.Value = True
                                      ff.txtFindCat.Text = "off"
                                      ' 'off' matches only Office, which leaves the two Office
                                      ' entries and sets giCatUID to 2.
                                      ff.Save.PerformClick()
                                  End Sub
                       .chkFilter.Value = True
                       Assert.Equal("2", .PanelRecords.Text)
                       Assert.True(.chkFilter.Value)
                       Assert.Equal(2, giCatUID)

                       OnDialog = Sub(f)
                                      Dim ff As frmFilter = DirectCast(f, frmFilter)
                                      ' Reopening must show the category filter still on with
                                      ' Office selected. Clear then Set switches filtering off and
                                      ' brings back all four rows.
                                      bReopened = ff.chkCategory.Value AndAlso ff.CatGrid.CurrentRow.Cells(1).Value.ToString = "Office"
                                      ff.chkClear.PerformClick()
                                      ff.Save.PerformClick()
                                  End Sub
                       .cmdFilter.PerformClick()
                       Assert.True(bReopened)
                       Assert.False(.chkFilter.Value)
                       Assert.Equal("4", .PanelRecords.Text)

                       ' A filter string set directly is applied when the switch is turned on:
                       ' only the positive refund passes, and switching off shows all four again.
                       gsFilter = "WHERE exp.Amount > 0"
                       .chkFilter.Value = True
                       Assert.Equal("1", .PanelRecords.Text)
                       .chkFilter.Value = False
                       Assert.Equal("4", .PanelRecords.Text)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub FilterBuildsFlagKeywordAndDepositClausesAndRejectsInvertedDates()
        Dim bStillOpen, bOptions As Boolean
        UI.Run(Sub()
                   StartProgram()
                   Dim sFolder As String = gsAppData
                   AddSampleData()
                   ' The doubled quote stores a note containing an apostrophe, so the keyword
                   ' search has to escape it. LoadHist refreshes the grid after the direct update.
                   Exec("UPDATE Expenses SET Business=1, Note='O''Neil desk' WHERE Note='Desk lamp'")
                   Forms.frmMain.LoadHist()
                   OnDialog = Sub(f)
                                  Dim ff As frmFilter = DirectCast(f, frmFilter)
                                  ff.chkDateRange.Value = True
                                  ff.dtStart.Value = #3/1/2026#
                                  ' With the end before the start, Set is refused with 'Invalid
                                  ' dates!' and the form stays open for the corrected values
                                  ' below.
                                  ff.dtEnd.Value = #1/1/2026#
                                  ff.Save.PerformClick()
                                  bStillOpen = ff.Visible
                                  ff.dtStart.Value = #1/1/2026#
                                  ff.dtEnd.Value = #2/28/2026#
                                  ff.chkOptions.Value = True
                                  ff.chkBusiness.Checked = True
                                  ff.chkDeduct.Checked = True
                                  ' With sbAndOr on, the business and deductible flags are joined
                                  ' with AND, as the first clause checked below shows.
                                  ff.sbAndOr.Value = True
                                  ff.chkNote.Value = True
                                  ff.txtKeyWord.Text = "o'neil"
                                  ff.Save.PerformClick()
                              End Sub
                   Forms.frmMain.cmdFilter.PerformClick()
                   Assert.True(bStillOpen)
                   Assert.Contains("Invalid dates!", Messages)
                   ' The keyword is upper-cased with its quote doubled inside Instr. Only the
                   ' updated desk entry is in range, flagged both ways and containing it.
                   Assert.Contains("WHERE (DatePaid >= '2026/01/01' AND DatePaid <= '2026/02/28') AND (Business=1 AND TaxDed=1)", gsFilter)
                   Assert.Contains("AND Instr(Upper(exp.Note),'O''NEIL') <> 0", gsFilter)
                   Assert.Equal("1", Forms.frmMain.PanelRecords.Text)

                   ' opened again and Set unchanged it keeps AND; after a restart it keeps Options
                   OnDialog = Sub(f) DirectCast(f, frmFilter).Save.PerformClick()
                   Forms.frmMain.cmdFilter.PerformClick()
                   Assert.Contains("(Business=1 AND TaxDed=1)", gsFilter)
                   Forms.frmMain.Close()
                   StartProgram(sFolder)
                   OnDialog = Sub(f)
                                  bOptions = DirectCast(f, frmFilter).chkOptions.Value
                                  DirectCast(f, frmFilter).Save.PerformClick()
                              End Sub
                   Forms.frmMain.cmdFilter.PerformClick()
                   Assert.True(bOptions)
                   Assert.Contains("TaxDed=1", gsFilter)

                   OnDialog = Sub(f)
                                  Dim ff As frmFilter = DirectCast(f, frmFilter)
                                  ff.chkClear.PerformClick()
                                  ' After Clear only the positives option is set, which gives a
                                  ' filter starting with a line break that keeps only the refund.
                                  ff.chkPositives.Value = True
                                  ff.Save.PerformClick()
                              End Sub
                   Forms.frmMain.cmdFilter.PerformClick()
                   Assert.Equal(vbCrLf & "WHERE Amount > 0", gsFilter)
                   Assert.Equal("Refund", FirstNote())
                   Assert.Equal("1", Forms.frmMain.PanelRecords.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SortAppliesListOrderAndDirectionsAndResetRestoresDefault()
        UI.Run(Sub()
                   StartProgram()
                   AddSampleData()
                   OnDialog = Sub(f)
                                  Dim fs As frmSort = DirectCast(f, frmSort)
                                  ' The two moves leave the order category, description, date,
                                  ' which is the order of the ORDER BY asserted below.
                                  fs.ListBox1.SelectedIndex = 1
                                  fs.btnUp.PerformClick()
                                  fs.ListBox1.SelectedIndex = 1
                                  fs.btnDown.PerformClick()
                                  fs.radCatD.Checked = True
                                  fs.radDateA.Checked = True
                                  fs.ButtonX2.PerformClick()
                                  fs.cmdClose.PerformClick()
                              End Sub
                   With Forms.frmMain
                       .cmdSort.PerformClick()
                       Assert.Equal("ORDER BY Category COLLATE NOCASE DESC,Description COLLATE NOCASE ASC,DatePaid ASC", .sSortBy)
                       ' Descending categories put Office first, and within it the ascending
                       ' payment-type description puts the desk lamp ahead of the printer paper.
                       Assert.Equal("Desk lamp", FirstNote())
                       ' Moving a column and then clicking Refresh checks that both the default
                       ' order and the column layout return.
                       .DataGrid.Columns(3).DisplayIndex = 1
                       .cmdRefresh.PerformClick()
                       Assert.Equal("Refund", FirstNote())
                       Assert.Equal(3, .DataGrid.Columns(3).DisplayIndex)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub ExportWritesListedRowsAndCancelWritesNothing()
        Dim sCsv As String = Path.Combine(Path.GetTempPath(), "ezExport" & Guid.NewGuid.ToString("N") & ".csv")
        Dim sTxt As String = Path.ChangeExtension(sCsv, ".txt")
        UI.Run(Sub()
                   StartProgram()
                   AddSampleData()
                   ' An amount over a thousand and a note with a comma and double quotes exercise
                   ' CSV quoting.
                   Exec("UPDATE Expenses SET Amount=-1234.5, Note='Shell, ""V-Power""' WHERE Note='Shell station'")
                   With Forms.frmMain
                       .LoadHist()
                       .chkOpen.Checked = False
                       ' sFileName is set before each export click as the chosen file; an empty
                       ' name writes nothing and adds no message.
                       sFileName = sCsv
                       .cmdExport.PerformClick()
                       .radTXT.Checked = True
                       sFileName = sTxt
                       .cmdExport.PerformClick()
                       sFileName = ""
                       .cmdExport.PerformClick()
                   End With
               End Sub)
        Dim lines As String() = File.ReadAllLines(sCsv)
        Assert.Equal(5, lines.Length)
        ' A header plus the four listed rows. The currency literals expect a culture that writes
        ' dollars and puts negatives in parentheses.
        Assert.Equal("Date,Amount,Category,Type,Business,Tax Ded,Note", lines(0))
        Assert.Equal("2026/02/20,$500.00,Fuel,Visa,,,Refund", lines(1))
        Assert.Equal("2026/01/10,($120.50),Office,Visa,Yes,,Printer paper", lines(3))
        ' The grouped amount and the note are wrapped in double quotes, and quotes inside the note
        ' are doubled.
        Assert.Equal("2026/01/05,""($1,234.50)"",Fuel,Cash,,,""Shell, """"V-Power""""""", lines(4))
        ' The text export uses tabs. Its third line is the desk lamp row, with Business empty and
        ' 'Yes' under Tax Ded.
        Assert.Equal("2026/02/03" & vbTab & "($60.00)" & vbTab & "Office" & vbTab & "Cash" & vbTab & vbTab & "Yes" & vbTab & "Desk lamp", File.ReadAllLines(sTxt)(2))
        ' Two saves; the empty name adds none.
        Assert.Equal(2, Messages.Where(Function(m) m = "Saved...").Count)
    End Sub
End Class
