''' <summary>
''' Tests the statement import, which is started from the main window's import button, and checks
''' what ends up in the Expenses table. Each test writes a CSV statement to a temporary file. It
''' then sets OnDialog to a handler that fills in the import, keyword-rules or import-dates form
''' shown by the next click, and checks the collected Messages and the stored rows through Scalar.
''' Imported rows are told apart from the sample rows by a non-empty Imported column, which holds
''' the day of the import.
''' </summary>
Public Class ImportTests
    ''' <summary>
    ''' Five rows under a header: four debits and one positive deposit. The last note contains both
    ''' rule keywords, so the rule that wins decides its stored values.
    ''' </summary>
    Private Const STATEMENT As String = "Date,Description,Amount" & vbLf &
        "01/15/2026,SHELL OIL 123,-35.10" & vbLf &
        "01/16/2026,Staples store,-80.00" & vbLf &
        "01/17/2026,Coffee shop,-4.50" & vbLf &
        "01/20/2026,Payroll deposit,1000.00" & vbLf &
        "01/21/2026,Shell at Staples plaza,-12.00" & vbLf

    ''' <summary>
    ''' Writes the text to a new temporary .csv whose name carries a dashless GUID, so each call
    ''' gets its own file, and returns the path; the file is left in place.
    ''' </summary>
    Private Function StatementFile(ByVal sText As String) As String
        Dim sFile As String = Path.Combine(Path.GetTempPath(), "ezStatement" & Guid.NewGuid.ToString("N") & ".csv")
        File.WriteAllText(sFile, sText)
        Return sFile
    End Function

    ''' <summary>
    ''' Chooses the file and its columns in the import form, Office/Visa as defaults.
    ''' </summary>
    Private Sub LoadStatement(ByVal fi As frmImport, ByVal sFile As String)
        ' The header box is ticked first, so the first line is taken as the column names that the
        ' picks below refer to.
        fi.chkHeaderRow.Checked = True
        ' The path goes into sFileName before the browse button beside txtFile is clicked, so that
        ' click loads this file.
        sFileName = sFile
        ClickButtonCustom(fi.txtFile, "...")
        fi.cboDateCol.Text = "Date"
        fi.cboAmountCol.Text = "Amount"
        fi.cboNoteCol.Text = "Description"
        ' The category and payment type picked here are the defaults given to rows that no keyword
        ' rule matches.
        fi.cboCat.Text = "Office"
        fi.cboPay.Text = "Visa"
    End Sub

    Private Sub AddRules()
        AddSampleData()
        ' The first rule marks matches as category 2, type 2 and business; the second marks them
        ' as category 1, type 1 and tax-deductible.
        Exec("INSERT INTO KeyWords(KeyWord,CatUID,TypeUID,Business,TaxDed) VALUES('STAPLES',2,2,1,0),('SHELL',1,1,0,1)")
    End Sub

    Private Function Imported(ByVal sNote As String) As Object
        ' Joins the date, category, payment type, amount, both flags and import day of the row
        ' with this note by '|', so one Assert.Equal checks a whole stored row.
        Return Scalar("SELECT DatePaid||'|'||CatUID||'|'||PayUID||'|'||Amount||'|'||Business||'|'||TaxDed||'|'||Imported FROM Expenses WHERE Note='" & sNote & "'")
    End Function

    <Fact>
    Public Sub ImportStoresRowsByFirstMatchingRuleElseDefaultsAndKeepsDefaults()
        Dim sFile As String = StatementFile(STATEMENT)
        Dim sToday As String = Format(Today, "yyyy/MM/dd")
        Dim sFolder As String = ""
        Dim oCatShown As Object = Nothing
        UI.Run(Sub()
                   StartProgram()
                   ' Kept so the program can be restarted on the same data folder further down.
                   sFolder = gsAppData
                   AddRules()
                   OnDialog = Sub(f)
                                  Dim fi As frmImport = DirectCast(f, frmImport)
                                  LoadStatement(fi, sFile)
                                  ' With deposits on, the positive row is imported too and keeps
                                  ' its sign, so all five rows come in.
                                  fi.chkDeposits.Checked = True
                                  fi.cmdImport.PerformClick()
                              End Sub
                   Forms.frmMain.ButtonX3.PerformClick()
                   Assert.Contains("Finished - 5 records imported.", Messages)
                   Assert.False(Forms.frmImport.Visible)
                   ' Four sample entries plus the five imported rows.
                   Assert.Equal("9", Forms.frmMain.PanelRecords.Text)
                   ' A rule match sets category, type and both flags from the rule. The
                   ' month-first statement date is stored year-first, and Imported holds today's
                   ' date in the same form.
                   Assert.Equal("2026/01/15|1|1|-35.1|0|1|" & sToday, Imported("SHELL OIL 123"))
                   Assert.Equal("2026/01/16|2|2|-80.0|1|0|" & sToday, Imported("Staples store"))
                   ' No keyword occurs in this note, so the defaults from LoadStatement apply with
                   ' both flags off; the deposit below is treated the same way.
                   Assert.Equal("2026/01/17|2|2|-4.5|0|0|" & sToday, Imported("Coffee shop"))
                   Assert.Equal("2026/01/20|2|2|1000.0|0|0|" & sToday, Imported("Payroll deposit"))
                   ' Both keywords occur here, yet the values come from the second-inserted rule,
                   ' whose keyword both sorts first and appears first in the note.
                   Assert.Equal("2026/01/21|1|1|-12.0|0|1|" & sToday, Imported("Shell at Staples plaza"))

                   ' without deposits, signs reversed: only the statement's positive rows are expenses
                   Exec("DELETE FROM Expenses WHERE Imported<>''")
                   OnDialog = Sub(f)
                                  Dim fi As frmImport = DirectCast(f, frmImport)
                                  LoadStatement(fi, sFile)
                                  fi.chkDeposits.Checked = False
                                  ' With deposits off and signs reversed, only the one positive
                                  ' statement row is taken and stored as -1000; the four debits
                                  ' are skipped.
                                  fi.chkConvert.Checked = True
                                  fi.cmdImport.PerformClick()
                              End Sub
                   Forms.frmMain.ButtonX3.PerformClick()
                   Assert.Contains("Finished - 1 records imported.", Messages)
                   Assert.Equal(-1000.0, CDbl(Scalar("SELECT Amount FROM Expenses WHERE Imported<>''")))
                   Forms.frmMain.Close()

                   StartProgram(sFolder)
                   OnDialog = Sub(f)
                                  If TypeOf f Is frmImport Then
                                      oCatShown = DirectCast(f, frmImport).cboCat.Text & "|" & DirectCast(f, frmImport).cboPay.Text
                                      ' This button opens the rules form, which the Else branch
                                      ' fills in; the import form is then closed without
                                      ' importing.
                                      DirectCast(f, frmImport).ButtonX1.PerformClick()
                                      f.Close()
                                  Else
                                      ' the cleared editors of the opened rules form add a rule
                                      Dim fk As frmKeyWords = DirectCast(f, frmKeyWords)
                                      fk.txtKeyWord.Text = "COFFEE"
                                      fk.cboCat.Text = "Fuel"
                                      fk.cboPay.Text = "Cash"
                                      fk.cmdSaveCat.PerformClick()
                                      fk.cmdClose.PerformClick()
                                  End If
                              End Sub
                   Forms.frmMain.ButtonX3.PerformClick()
                   Assert.Equal("Office|Visa", oCatShown)
                   ' The new rule is stored beside the two from AddRules; ordering by keyword
                   ' keeps the joined list independent of insertion order.
                   Assert.Equal("COFFEE|SHELL|STAPLES", Scalar("SELECT group_concat(KeyWord,'|') FROM (SELECT KeyWord FROM KeyWords ORDER BY KeyWord)"))
               End Sub)
    End Sub

    <Fact>
    Public Sub ImportRejectsMissingDuplicateAndNonNumericColumnsAndMissingDefaults()
        Dim sFile As String = StatementFile(STATEMENT)
        ' One row whose amount is zero and whose extra Ref column holds text, for the two
        ' amount-column checks.
        Dim sZero As String = StatementFile("Date,Description,Amount,Ref" & vbLf & "01/15/2026,Nothing,0,A1" & vbLf)
        UI.Run(Sub()
                   StartProgram()
                   AddRules()
                   OnDialog = Sub(f)
                                  Dim fi As frmImport = DirectCast(f, frmImport)
                                  LoadStatement(fi, sFile)
                                  ' Each click below is refused with one message, in this order:
                                  ' no date column, a column used twice, a text column as amount,
                                  ' an amount column holding only zero, and no default category.
                                  fi.cboDateCol.Text = ""
                                  fi.cmdImport.PerformClick()
                                  fi.cboDateCol.Text = "Date"
                                  fi.cboNoteCol.Text = "Date"
                                  fi.cmdImport.PerformClick()
                                  fi.cboNoteCol.Text = "Description"
                                  LoadStatement(fi, sZero)
                                  fi.cboAmountCol.Text = "Ref"
                                  fi.cmdImport.PerformClick()
                                  fi.cboAmountCol.Text = "Amount"
                                  fi.cmdImport.PerformClick()
                                  ' Both the index and the text are cleared, so no default
                                  ' category remains selected.
                                  fi.cboCat.SelectedIndex = -1
                                  fi.cboCat.Text = ""
                                  fi.cmdImport.PerformClick()
                                  fi.cmdClose.PerformClick()
                              End Sub
                   Forms.frmMain.ButtonX3.PerformClick()
                   Assert.Equal({"No Date column selected!", "Duplicate column used!", "Invalid amount column!", "Amount column is not numeric!", "Default Category or Payment Type not set!"},
                                Messages.Where(Function(m) Not m.StartsWith("Import using")).ToArray)
                   Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM Expenses WHERE Imported<>''"))
               End Sub)
    End Sub

    <Fact>
    Public Sub RulesAreAddedChangedAndDeletedAndImportPanelRefusesDuplicates()
        Dim sFile As String = StatementFile(STATEMENT)
        ' The import form is shown twice. This flag sends the first showing to the rule-and-import
        ' branch and the second to the branch that opens the rules form.
        Dim bImported As Boolean
        UI.Run(Sub()
                   StartProgram()
                   AddSampleData()
                   OnDialog = Sub(f)
                                  If TypeOf f Is frmImport AndAlso Not bImported Then
                                      Dim fi As frmImport = DirectCast(f, frmImport)
                                      LoadStatement(fi, sFile)
                                      fi.txtKeyWord.Text = "COFFEE"
                                      fi.cboRuleCat.Text = "Fuel"
                                      fi.cboRulePayType.Text = "Cash"
                                      fi.chkBusiness.Checked = True
                                      fi.cmdSaveCat.PerformClick()
                                      ' The second save of the same rule is refused with the
                                      ' 'Duplicate rule' message checked later.
                                      fi.cmdSaveCat.PerformClick()
                                      ' the import run from this form applies the rule just saved
                                      bImported = True
                                      fi.cmdImport.PerformClick()
                                  ElseIf TypeOf f Is frmImport Then
                                      DirectCast(f, frmImport).ButtonX1.PerformClick()
                                      DirectCast(f, frmImport).cmdClose.PerformClick()
                                  Else
                                      Dim fk As frmKeyWords = DirectCast(f, frmKeyWords)
                                      ' Add clears the editors for a new keyword, and the save
                                      ' below stores it beside the existing rule.
                                      fk.cmdAddCat.PerformClick()
                                      fk.txtKeyWord.Text = "SHELL"
                                      fk.cboCat.Text = "Fuel"
                                      fk.cboPay.Text = "Visa"
                                      fk.chkTaxDed.Checked = True
                                      fk.cmdSaveCat.PerformClick()
                                      fk.DataGrid.CurrentCell = fk.DataGrid.Rows(0).Cells(0)
                                      fk.cboPay.Text = "Cash"
                                      fk.cmdSaveCat.PerformClick()
                                      fk.DataGrid.CurrentCell = fk.DataGrid.Rows(1).Cells(0)
                                      ' Row 1 holds the keyword just added; its deletion goes
                                      ' through the 'Delete selected Keyword?' prompt, leaving
                                      ' only the rule saved from the import form.
                                      fk.cmdDeleteCat.PerformClick()
                                      fk.cmdClose.PerformClick()
                                  End If
                              End Sub
                   Forms.frmMain.ButtonX3.PerformClick()
                   ' The coffee row now gets the saved rule: category and payment type UID 1 with
                   ' the business flag.
                   Assert.Equal("2026/01/17|1|1|-4.5|1|0|" & Format(Today, "yyyy/MM/dd"), Imported("Coffee shop"))
                   Forms.frmMain.ButtonX3.PerformClick()
                   Assert.Contains("Duplicate rule", Messages)
                   Assert.Contains("Delete selected Keyword?", Messages)
                   Assert.Equal("COFFEE|1|1|1|0", Scalar("SELECT group_concat(KeyWord||'|'||CatUID||'|'||TypeUID||'|'||Business||'|'||TaxDed) FROM KeyWords"))
               End Sub)
    End Sub

    <Fact>
    Public Sub RollbackDeletesRowsImportedOnChosenDate()
        UI.Run(Sub()
                   StartProgram()
                   AddSampleData()
                   ' Two imported rows with different import days, so rolling back one day must
                   ' leave the other.
                   Exec("INSERT INTO Expenses(DatePaid,CatUID,PayUID,Amount,Business,TaxDed,Note,Imported) VALUES('2026/01/15',1,1,-9,0,0,'a','2026/03/01'),('2026/01/16',1,1,-8,0,0,'b','2026/03/02')")
                   OnDialog = Sub(f)
                                  If TypeOf f Is frmImport Then
                                      DirectCast(f, frmImport).btnRollBack.PerformClick()
                                      DirectCast(f, frmImport).cmdClose.PerformClick()
                                  Else
                                      Dim fd As frmImportDates = DirectCast(f, frmImportDates)
                                      ' An empty choice is refused with 'No date selected!'; the
                                      ' chosen day is then confirmed and its rows deleted.
                                      fd.cboDates.Text = ""
                                      fd.btnRollBack.PerformClick()
                                      fd.cboDates.Text = "2026/03/01"
                                      fd.btnRollBack.PerformClick()
                                      fd.cmdClose.PerformClick()
                                  End If
                              End Sub
                   Forms.frmMain.ButtonX3.PerformClick()
                   Assert.Equal({"No date selected!", "Delete records imported on 2026/03/01?", "Finished"}, Messages.ToArray)
                   Assert.Equal("b", Scalar("SELECT group_concat(Note) FROM Expenses WHERE Imported<>''"))
                   ' Four sample entries plus the imported row that survived.
                   Assert.Equal("5", Forms.frmMain.PanelRecords.Text)
               End Sub)
    End Sub
End Class
