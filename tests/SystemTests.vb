''' <summary>
''' Drives the main window's Utilities and Help tabs and checks both what the grids show and what
''' the database holds. Each test begins with StartProgram, so it gets a new database unless a
''' folder is passed in. The UI module answers the dialogs: bAnswerYes decides questions, sFileName
''' fills file dialogs and OnDialog handles any other form. Message texts collect in Messages in the
''' order shown, and the tests compare that list whole.
''' </summary>
Public Class SystemTests
    Private Function Names(ByVal grid As DataGridView) As String
        ' Joins the second cell of every row in grid order, so asserts check both which rows show
        ' and their sorting.
        Return String.Join(",", grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value.ToString))
    End Function

    <Fact>
    Public Sub CategoriesAndPaymentTypesAreAddedFoundRenamedAndSoftDeleted()
        UI.Run(Sub()
                   StartProgram()
                   With Forms.frmMain
                       .TC.SelectedTab = .tabUtils
                       For Each sCat As String In {"office", "Fuel", "Auto"}
                           .cmdAddCat.PerformClick()
                           .txtCat.Text = sCat
                           .cmdSaveCat.PerformClick()
                       Next
                       Assert.Equal("Auto,Fuel,office", Names(.CatGrid))
                       ' Typing in the find box selects the matching row and loads its name into
                       ' txtCat; saving then renames that row instead of adding one.
                       .txtFindCat.Text = "FU"
                       Assert.Equal("Fuel", .txtCat.Text)
                       .txtCat.Text = "Gas"
                       .cmdSaveCat.PerformClick()
                       Assert.Equal("Auto,Gas,office", Names(.CatGrid))
                       .txtFindCat.Text = "auto"
                       .cmdDeleteCat.PerformClick()
                       Assert.Equal("Gas,office", Names(.CatGrid))
                       ' Delete only marks the row: Auto was added third, after office and Fuel,
                       ' so it is CatUID 3 and keeps IsDeleted = 1.
                       Assert.Equal("Auto|1", Scalar("SELECT Category||'|'||IsDeleted FROM Categories WHERE CatUID=3"))

                       For Each sPay As String In {"Visa", "cash"}
                           .cmdAddPay.PerformClick()
                           .txtPay.Text = sPay
                           .cmdSavePay.PerformClick()
                       Next
                       ' Plain ordinal order would put Visa before cash, since 'V' sorts before
                       ' 'c', so this grid's order ignores case.
                       Assert.Equal("cash,Visa", Names(.PayGrid))
                       .txtFindPay.Text = "vi"
                       .txtPay.Text = "MasterCard"
                       .cmdSavePay.PerformClick()
                       .txtFindPay.Text = "cash"
                       ' The delete question is answered No, so cash must still be listed; the
                       ' next click, answered Yes, removes it.
                       bAnswerYes = False
                       .cmdDeletePay.PerformClick()
                       bAnswerYes = True
                       Assert.Equal("cash,MasterCard", Names(.PayGrid))
                       .cmdDeletePay.PerformClick()
                       Assert.Equal("MasterCard", Names(.PayGrid))
                       ' Two rows remain though one shows, so the rename changed Visa in place and
                       ' the delete was soft.
                       Assert.Equal(2L, Scalar("SELECT COUNT(*) FROM PaymentTypes"))
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub BackupCopiesDatabaseAndRestoreBringsItBack()
        ' A fresh name each run means no file exists yet, so the first Go saves without asking to
        ' overwrite.
        Dim sBackup As String = Path.Combine(Path.GetTempPath(), "ezBackup" & Guid.NewGuid.ToString("N") & ".bak")
        UI.Run(Sub()
                   StartProgram()
                   AddSampleData()
                   With Forms.frmMain
                       .TC.SelectedTab = .tabUtils
                       ClickButtonCustom(.txtBackup, "Go")
                       sFileName = sBackup
                       ClickButtonCustom(.txtBackup, "...")
                       Assert.Equal(sBackup, .txtBackup.Text)
                       ClickButtonCustom(.txtBackup, "Go")
                       Assert.True(File.Exists(sBackup))
                       bAnswerYes = False
                       ' The file now exists, so Go asks to overwrite, and the answer No leaves
                       ' the backup as it was.
                       ClickButtonCustom(.txtBackup, "Go")

                       ' A fifth entry after the four sample ones, so restoring the backup must
                       ' drop it again.
                       Exec("INSERT INTO Expenses(DatePaid,CatUID,PayUID,Amount,Business,TaxDed,Note,Imported) VALUES('2026/03/01',1,1,-5,0,0,'After backup','')")
                       .LoadHist()
                       Assert.Equal("5", .PanelRecords.Text)
                       ClickButtonCustom(.txtRestore, "Go")
                       ClickButtonCustom(.txtRestore, "...")
                       Assert.Equal(sBackup, .txtRestore.Text)
                       ' bAnswerYes is still False, so this restore question is refused and
                       ' nothing changes, which is why the question appears twice in Messages.
                       ClickButtonCustom(.txtRestore, "Go")
                       bAnswerYes = True
                       ClickButtonCustom(.txtRestore, "Go")
                       Assert.Equal("4", .PanelRecords.Text)
                       Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM Expenses WHERE Note='After backup'"))
                   End With
                   Assert.Equal({"Please select a drive/device first!", "Saved...", "Overwrite existing file?", "No backup file selected!",
                                 "This will restore your database from the selected" & vbCrLf & "backup file - ALL EXISTING DATA WILL BE LOST!" & vbCrLf & "Continue?",
                                 "This will restore your database from the selected" & vbCrLf & "backup file - ALL EXISTING DATA WILL BE LOST!" & vbCrLf & "Continue?",
                                 "Database restored from backup."}, Messages.ToArray)

                   ' a backup that is not there leaves the database as it was
                   Messages.Clear()
                   ' A path with no file behind it gives two messages and leaves the four entries
                   ' in place.
                   Forms.frmMain.txtRestore.Text = sBackup & ".gone"
                   ClickButtonCustom(Forms.frmMain.txtRestore, "Go")
                   Assert.Equal(2, Messages.Count)
                   Assert.Equal(4L, Scalar("SELECT COUNT(*) FROM Expenses"))
               End Sub)
    End Sub

    <Fact>
    Public Sub ThemeRecoloursButtonsAndHelpShowsManual()
        UI.Run(Sub()
                   StartProgram()
                   With Forms.frmMain
                       .TC.SelectedTab = .tabUtils
                       Dim themes = DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters.GetAllPredefinedThemes()
                       Assert.Equal(themes.Length, .cboThemes.Items.Count)
                       ' Choosing a theme stores its name in gsAppTheme and paints its base colour
                       ' on buttons of both the main window and frmPayment.
                       .cboThemes.SelectedIndex = 3
                       Assert.Equal(themes(3).ThemeName, gsAppTheme)
                       Assert.Equal(themes(3).BaseColor, .cmdNew.SymbolColor)
                       Assert.Equal(themes(3).BaseColor, .chkFilter.OffBackColor)
                       Assert.Equal(themes(3).BaseColor, Forms.frmPayment.cmdSaveExp.SymbolColor)

                       .TC.SelectedTab = .tabHelp
                       Assert.Empty(Messages)
                       Dim sManual As String = Path.Combine(Application.StartupPath, "UsersManual.PDF")
                       ' Moving the manual away makes the Help tab report it missing; Finally puts
                       ' it back even if the tab change throws.
                       File.Move(sManual, sManual & ".away")
                       Try
                           .TC.SelectedTab = .tabExp
                           .TC.SelectedTab = .tabHelp
                       Finally
                           File.Move(sManual & ".away", sManual)
                       End Try
                       Assert.Equal({"File Missing:  UserManual.pdf" & vbCrLf & "Please re-install ezFiler"}, Messages.ToArray)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosingSavesSettingsAndRemovesReportFiles()
        Dim sLeftover As String = Path.Combine(Path.GetTempPath(), "ezTleftover.pdf")
        UI.Run(Sub()
                   StartProgram()
                   Dim sFolder As String = gsAppData
                   AddSampleData()
                   File.WriteAllText(sLeftover, "x")
                   ' The filter dialog is modal, so it is answered here: filter by payment type,
                   ' search for visa, then save.
                   OnDialog = Sub(f)
                                  Dim ff As frmFilter = DirectCast(f, frmFilter)
                                  ff.chkPayType.Value = True
                                  ff.txtPayFind.Text = "visa"
                                  ff.Save.PerformClick()
                              End Sub
                   Forms.frmMain.cmdFilter.PerformClick()
                   Assert.Equal("2", Forms.frmMain.PanelRecords.Text)
                   glCatUID = 2 : glPayUID = 1
                   Forms.frmMain.Close()
                   Assert.False(File.Exists(sLeftover))
                   ' Closing writes the globals set just above and the filter's payment type, Visa
                   ' as 2, into Config.
                   Assert.Equal("2|1|2", Scalar("SELECT DefaultCatUID||'|'||DefaultTypeUID||'|'||PayUID FROM Config"))

                   ' Cleared so the values checked after the restart can only come from what was
                   ' stored.
                   glCatUID = 0 : giPayUID = 0 : gsFilter = ""
                   StartProgram(sFolder)
                   With Forms.frmMain
                       Assert.True(.chkFilter.Value)
                       Assert.Equal("2", .PanelRecords.Text)
                       Assert.Equal(2L, glCatUID)
                       Assert.True(gbPayType)
                   End With
               End Sub)
    End Sub
End Class
