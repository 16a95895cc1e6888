''' <summary>
''' Loads a comma- or tab-delimited bank file into MergeGrid, lets the user map its date, amount and
''' note columns, and inserts each grid row into the Expenses table. The load handler binds the
''' category and payment combos and loads the keyword rules in frmKeyWords. Choosing a file runs
''' ReadFile, which builds the grid and fills the column combos. The Import button runs Import,
''' which checks the mapping against the first row and then calls ImportRow for every row. ImportRow
''' calls ParseIt, which writes the category, payment and flag fields that ImportRow then inserts. A
''' side panel saves new keyword rules.
''' </summary>
Public Class frmImport
    ''' <summary>
    ''' Holds the fields of the line ReadFile read last, and is overwritten by each following line.
    ''' </summary>
    Private FileRow As String()
    ''' <summary>
    ''' Counts the rows inserted during one Import run. Import resets it to zero, and ImportRow adds
    ''' one after each successful insert.
    ''' </summary>
    Private iCount As Integer = 0
    ''' <summary>
    ''' lCatUID, lPayUID, sBusiness and sTaxDed are set by ParseIt for one row just before ImportRow
    ''' uses them, so they only ever hold the current row's values.
    ''' </summary>
    Private lCatUID As Integer = 0
    Private lPayUID As Integer = 0
    ''' <summary>
    ''' These hold either "0" (the ParseIt default) or a matched rule's value as text, such as
    ''' "True". ImportRow maps that text to 0 or 1.
    ''' </summary>
    Private sBusiness, sTaxDed As String


    ''' <summary>
    ''' The categories and payment types must be bound before their SelectedValue is restored from
    ''' glCatUID and glPayUID, and the keyword rules must be loaded here so ParseIt has dvKeyWords
    ''' to search.
    ''' </summary>
    Private Sub frmImport_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        '----now do the work

        cmdImport.Enabled = False

        txtFile.Text = ""

        ClearCbos()
        Call SetDataGridStyle(MergeGrid, True)

        Call SetDataGridStyle(frmKeyWords.DataGrid, False)

        MergeGrid.AllowUserToOrderColumns = True
        MergeGrid.AllowUserToResizeColumns = True
        MergeGrid.ReadOnly = False

        LoadCats()
        LoadPay()

        ClearCbos()
        ' Restores the defaults used by the last import. Any exception is ignored, which leaves
        ' the combos as they were bound.
        Try
            cboCat.SelectedValue = glCatUID
            cboPay.SelectedValue = glPayUID
        Catch
        End Try

        frmKeyWords.LoadKeyWords()
        frmKeyWords.LoadCats()
        frmKeyWords.LoadPay()
        ' Stays disabled until a file produces at least one grid row.
        PanelRule.Enabled = False
    End Sub

    ''' <summary>
    ''' Empties the three column-mapping lists and clears the text of the rule combos. Their bound
    ''' items are left in place.
    ''' </summary>
    Private Sub ClearCbos()
        cboAmountCol.Items.Clear()
        cboDateCol.Items.Clear()
        cboNoteCol.Items.Clear()
        cboAmountCol.Text = ""
        cboDateCol.Text = ""
        cboNoteCol.Text = ""

        cboRuleCat.Text = ""
        cboRulePayType.Text = ""
    End Sub

    ''' <summary>
    ''' Fills cboCat from active categories in name order, then calls LoadRuleCats. Database errors
    ''' are swallowed, which can leave the combos empty.
    ''' </summary>
    Private Sub LoadCats()

        Dim DS As New DataSet
        Dim DV As DataView = Nothing
        Dim sSQL As String
        Dim DA As SQLite.SQLiteDataAdapter
        Dim DV3 As DataView = Nothing

        Try
            sSQL = "SELECT CatUID, Category FROM Categories WHERE IsDeleted=0 ORDER BY Category"
            DA = New SQLite.SQLiteDataAdapter(sSQL, cnl)
            DA.Fill(DS, "Cats")

            DV = DS.Tables(0).DefaultView

            With cboCat
                .DisplayMember = "Category"
                .ValueMember = "CatUID"
                .SelectedIndex = -1
                .DataSource = DV
            End With

            DV = Nothing
            '----now rulecats
            DV3 = DS.Tables(0).DefaultView

            ' This binding is temporary: LoadRuleCats rebinds cboRuleCat to a DataSet of its own.
            ' If both combos shared one DefaultView in the form's BindingContext, their current
            ' positions would be tied together.
            With cboRuleCat
                .DataSource = DV3
                .DisplayMember = "Category"
                .ValueMember = "CatUID"
                .SelectedIndex = -1
            End With

            DA.Dispose()

            Call LoadRuleCats()

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Queries separately so that cboRuleCat's selection stays independent of cboCat.
    ''' </summary>
    Private Sub LoadRuleCats()

        Dim DS As New DataSet
        Dim DV As DataView = Nothing
        Dim sSQL As String
        Dim DA As SQLite.SQLiteDataAdapter

        Try
            sSQL = "SELECT CatUID, Category FROM Categories WHERE IsDeleted=0 ORDER BY Category"
            DA = New SQLite.SQLiteDataAdapter(sSQL, cnl)
            DA.Fill(DS, "Cats")

            DV = DS.Tables(0).DefaultView

            With cboRuleCat
                .DisplayMember = "Category"
                .ValueMember = "CatUID"
                .SelectedIndex = -1
                .DataSource = DV
            End With

            DA.Dispose()

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same pattern as LoadCats for payment types, and gives cboRulePayType its own copy
    ''' through LoadRulePay.
    ''' </summary>
    Private Sub LoadPay()

        Dim DS As New DataSet
        Dim DV As DataView = Nothing
        Dim sSQL As String
        Dim DA As SQLite.SQLiteDataAdapter

        Try
            sSQL = "SELECT TypeUID, Description FROM PaymentTypes WHERE IsDeleted=0 ORDER BY Description"
            DA = New SQLite.SQLiteDataAdapter(sSQL, cnl)

            DA.Fill(DS, "Pays")
            DV = DS.Tables(0).DefaultView

            With cboPay
                .DataSource = DV
                .DisplayMember = "Description"
                .ValueMember = "TypeUID"
                .SelectedIndex = -1
            End With

            DA.Dispose()
            Call LoadRulePay()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub LoadRulePay()

        Dim DS As New DataSet
        Dim DV As DataView = Nothing
        Dim sSQL As String
        Dim DA As SQLite.SQLiteDataAdapter

        Try
            sSQL = "SELECT TypeUID, Description FROM PaymentTypes WHERE IsDeleted=0 ORDER BY Description"
            DA = New SQLite.SQLiteDataAdapter(sSQL, cnl)

            DA.Fill(DS, "Pays")
            DV = DS.Tables(0).DefaultView

            With cboRulePayType
                .DataSource = DV
                .DisplayMember = "Description"
                .ValueMember = "TypeUID"
                .SelectedIndex = -1
            End With

            DA.Dispose()

        Catch ex As Exception
        End Try

    End Sub


    Private Sub txtFile_ButtonCustomClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFile.ButtonCustomClick

        Dim oFile As New OpenFileDialog

        ' Shows .csv and .txt files by default. Whatever the filter, the extension decides the
        ' delimiter in ReadFile.
        oFile.Filter = "*.csv,*.txt|*.csv;*.txt|All files (*.*)|*.*" 'dialog filter
        If oFile.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        txtFile.Text = oFile.FileName

        If Not oFile.FileName = "" Then
            ClearCbos()
            ReadFile(oFile.FileName)
            ' Rules can only be written once the grid holds data.
            PanelRule.Enabled = MergeGrid.RowCount > 0
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds MergeGrid from the file, either taking column headers from the first line or naming
    ''' the columns "Column 1", "Column 2" and so on. It then lists those headers in the three
    ''' mapping combos. Any exception shows a single error message, and the grid keeps whatever rows
    ''' had already been added.
    ''' </summary>
    Private Sub ReadFile(ByVal sFile As String)

        Dim iCol, i As Integer
        Dim col As DataGridViewTextBoxColumn
        Dim sType As String

        Try

            ' The text after the last dot, in upper case, picks the delimiter. For example,
            ' "bank.Csv" gives "CSV" and so a comma. "bank.txt" gives "TXT" and so a tab. A name
            ' with no dot gives the whole upper-cased name, which also means a tab.
            sType = sFile.Substring(sFile.LastIndexOf(".") + 1).ToUpper

            MergeGrid.DataSource = Nothing
            MergeGrid.Columns.Clear()

            Using TextFieldParser As New Microsoft.VisualBasic.FileIO.TextFieldParser(sFile)
                ' read the file in fields mode
                TextFieldParser.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
                TextFieldParser.SetDelimiters(IIf(sType = "CSV", ",", vbTab))

                ' read the first line with the headers
                FileRow = TextFieldParser.ReadFields()

                ' The number of columns comes from the first line in both branches.
                If chkHeaderRow.Checked Then  'we have a header row
                    For iCol = 0 To FileRow.Length - 1
                        col = New DataGridViewTextBoxColumn
                        col.SortMode = DataGridViewColumnSortMode.Programmatic
                        col.HeaderText = FileRow(iCol).Trim
                        MergeGrid.Columns.Add(col)
                    Next
                Else 'no headers so create them
                    For iCol = 0 To FileRow.Length - 1
                        col = New DataGridViewTextBoxColumn
                        col.SortMode = DataGridViewColumnSortMode.Programmatic
                        col.HeaderText = "Column " & iCol + 1
                        MergeGrid.Columns.Add(col)
                    Next
                    ' Without a header row, the first line is data, so it is added as the grid's
                    ' first row.
                    MergeGrid.Rows.Add(FileRow)
                End If

                'start reading the rest of lines
                Do While Not TextFieldParser.EndOfData
                    FileRow = TextFieldParser.ReadFields()
                    MergeGrid.Rows.Add(FileRow)

                Loop
            End Using

            'load column names into combos
            cboAmountCol.Items.Clear()
            cboDateCol.Items.Clear()
            cboNoteCol.Items.Clear()
            ' Each combo lists the headers in grid column order. Import finds the columns again by
            ' matching this header text.
            For i = 0 To MergeGrid.ColumnCount - 1
                cboDateCol.Items.Add(MergeGrid.Columns(i).HeaderText)
                cboAmountCol.Items.Add(MergeGrid.Columns(i).HeaderText)
                cboNoteCol.Items.Add(MergeGrid.Columns(i).HeaderText)
            Next

            cmdImport.Enabled = True

        Catch ex As Exception
            ' This path also leaves cmdImport in its previous state, because the enable only runs
            ' on success.
            frmMain.ErrorMsg("Error(s) occurred reading file.  Please verify correct" & vbCrLf & "file type and header row selections.")

        End Try
    End Sub

    ''' <summary>
    ''' Validates the three column choices in turn, checking each only if every earlier check
    ''' passed. It then tests the first grid row's date and amount, and only if everything passes
    ''' does it import every row with a progress bar.
    ''' </summary>
    Private Sub Import()
        Dim iDateIdx As Integer = 0
        Dim iAmountIdx As Integer = -1
        Dim iNoteIdx As Integer = -1
        Dim i As Integer = -1
        Dim bGo As Boolean = True
        Dim dTest As Date

        bGo = True 'assume everything works

        If cboDateCol.Text.Trim = "" Then
            frmMain.ErrorMsg("No Date column selected!")
            bGo = False
        Else
            ' Leaves i at the first column whose header equals the chosen text. When two columns
            ' share a header, the leftmost one is used.
            For i = 0 To MergeGrid.Columns.Count - 1
                If MergeGrid.Columns(i).HeaderText = cboDateCol.Text Then
                    Exit For
                End If
            Next
        End If
        iDateIdx = i

        If bGo Then

            If cboAmountCol.Text.Trim = "" Then
                frmMain.ErrorMsg("No Amount column selected!")
                bGo = False
            Else
                For i = 0 To MergeGrid.Columns.Count - 1
                    If MergeGrid.Columns(i).HeaderText = cboAmountCol.Text Then
                        Exit For
                    End If
                Next
            End If
        End If

        iAmountIdx = i

        If bGo Then

            If cboNoteCol.Text.Trim = "" Then
                frmMain.ErrorMsg("No Note column selected!")
                bGo = False
            Else
                For i = 0 To MergeGrid.Columns.Count - 1
                    If MergeGrid.Columns(i).HeaderText = cboNoteCol.Text Then
                        Exit For
                    End If
                Next
            End If
        End If

        iNoteIdx = i

        If bGo Then
            ' The three roles must use three different columns.
            If iDateIdx = iAmountIdx Or iDateIdx = iNoteIdx Or iAmountIdx = iNoteIdx Then
                bGo = False
                frmMain.ErrorMsg("Duplicate column used!")
            End If

            Try
                ' Only row 0 is checked. Its cell value is converted to Date, and a failed
                ' conversion throws here.
                dTest = MergeGrid.Rows(0).Cells(iDateIdx).Value
            Catch ex As Exception
                bGo = False
                frmMain.ErrorMsg("Invalid Date column")
            End Try

            Dim sTest As String

            Try
                sTest = MergeGrid.Rows(0).Cells(iAmountIdx).Value.ToString
                ' Strips parentheses so that a bank's negative notation converts: "(45.00)"
                ' becomes "45.00", which gives 45.
                sTest = sTest.Replace("(", "")
                sTest = sTest.Replace(")", "")

                ' A first-row amount of zero fails this check just as text that cannot be
                ' converted does.
                If CDbl(sTest) = 0 Then
                    frmMain.ErrorMsg("Amount column is not numeric!")
                    bGo = False
                End If
            Catch ex As Exception
                bGo = False
                frmMain.ErrorMsg("Invalid amount column!")
            End Try
        End If

        If bGo Then

            Me.Cursor = Cursors.WaitCursor
            PB.Visible = True
            PB.Minimum = 0
            ' The bar runs from 0 to the row count, so after row i it shows i + 1.
            PB.Maximum = MergeGrid.RowCount
            PB.Value = 0
            PB.Refresh()
            Call Wait(100)

            iCount = 0

            For i = 0 To MergeGrid.RowCount - 1
                Call ImportRow(i, iDateIdx, iAmountIdx, iNoteIdx)
                PB.Value = i + 1
                PB.Refresh()
            Next

            Me.Cursor = Cursors.Default
            PB.Visible = False

            ' The form closes and the history reloads only when at least one row was inserted.
            If iCount > 0 Then
                frmMain.InfoBox("Finished - " & iCount.ToString & " records imported.")
                frmMain.LoadHist()
                Me.Close()
            Else
                frmMain.ErrorMsg("No rows imported - please check your column settings!")
            End If
        End If

    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmdImport_Click(sender As System.Object, e As System.EventArgs) Handles cmdImport.Click

        ' Both default combos need text before the import can run.
        If Not cboCat.Text.Trim = "" And Not cboPay.Text.Trim = "" Then
            If frmMain.YesNo("Import using " & cboCat.Text & " && " & cboPay.Text & " as defaults?", False) Then
                ' Saving the choices in the globals lets the next load of this form preselect
                ' them.
                glCatUID = cboCat.SelectedValue
                glPayUID = cboPay.SelectedValue
                Import()
            End If
        Else
            frmMain.ErrorMsg("Default Category or Payment Type not set!")
        End If

    End Sub


    ''' <summary>
    ''' Converts one grid row and inserts it into Expenses. Any exception, such as a cell that
    ''' cannot be converted, is swallowed, and the row is skipped without iCount being incremented.
    ''' </summary>
    Private Sub ImportRow(ByVal iRow As Integer, ByVal iDate As Integer, ByVal iAmount As Integer, ByVal iNote As Integer)
        Dim dAmt As Double
        Dim dDate As Date
        Dim sNote As String
        Dim bGo As Boolean
        Dim cmdSQL As New SQLite.SQLiteCommand

        bGo = True ' assume everything is good to go

        Try

            dAmt = CType(MergeGrid.Rows(iRow).Cells(iAmount).Value, Double)

            If chkConvert.Checked Then
                ' Inverts the sign for banks that report spending as negative: -25.00 becomes 25.
                dAmt = dAmt * -1
            End If

            ' After any sign flip, positive amounts are imported only when chkDeposits is checked.
            ' Negative amounts are always kept.
            If dAmt > 0 Then
                bGo = chkDeposits.Checked()
            End If

            If bGo Then

                ' The date is converted from the cell's text, so it depends on the current
                ' culture's date formats.
                dDate = CType(MergeGrid.Rows(iRow).Cells(iDate).Value.ToString, Date)
                sNote = MergeGrid.Rows(iRow).Cells(iNote).Value.ToString

                'main info in place - now import

                '---get defaults
                Call ParseIt(sNote)

                ' A zero amount is never inserted, even when deposits are allowed.
                If Not dAmt = 0 Then
                    With cmdSQL
                        .Connection = cnl
                        .CommandType = CommandType.Text
                        .CommandText = "INSERT INTO Expenses(DatePaid,CatUID,PayUID,Amount,Business,TaxDed,Note,Imported) VALUES(" & vbCrLf & _
                            "@DatePaid," & vbCrLf & _
                            "@CatUID," & vbCrLf & _
                            "@PayUID," & vbCrLf & _
                            "@Amount," & vbCrLf & _
                            "@Business," & vbCrLf & _
                            "@TaxDed," & vbCrLf & _
                            "@Note," & vbCrLf & _
                            "@Imported)"

                        ' Dates are stored as "yyyy/MM/dd" text. For example, 5 March 2024 becomes
                        ' "2024/03/05", which sorts correctly as a string.
                        .Parameters.AddWithValue("@DatePaid", Format(dDate, "yyyy/MM/dd"))
                        .Parameters.AddWithValue("@CatUID", lCatUID)
                        .Parameters.AddWithValue("@PayUID", lPayUID)
                        .Parameters.AddWithValue("@Amount", dAmt)
                        ' Maps the flag text to an integer: a rule value of "True" becomes "1" and
                        ' then 1, and the default "0" stays 0.
                        .Parameters.AddWithValue("@Business", CInt(sBusiness.Replace("True", "1").Replace("False", "0")))
                        .Parameters.AddWithValue("@TaxDed", CInt(sTaxDed.Replace("True", "1").Replace("False", "0")))
                        ' Apostrophes are removed first and the note is then cut to 96 characters,
                        ' so a 120-character note keeps its first 96.
                        .Parameters.AddWithValue("@Note", Strings.Left(sNote.Replace("'", ""), 96))
                        ' Every row from one run gets the same import stamp, today's date in the
                        ' same text format.
                        .Parameters.AddWithValue("@Imported", Format(Today, "yyyy/MM/dd"))

                        .ExecuteNonQuery()

                    End With

                    iCount += 1

                End If

            End If
        Catch ex As Exception
        End Try
        ' The command is disposed on every path, because the Try swallows all errors.
        cmdSQL.Dispose()

    End Sub

    ''' <summary>
    ''' Sets the module-level category, payment and flag fields for one note. Values from the first
    ''' matching keyword rule override the combo defaults.
    ''' </summary>
    Private Sub ParseIt(ByVal sNote As String)
        Dim i As Integer
        Dim sKeyWord As String = ""

        ' set defaults
        lCatUID = cboCat.SelectedValue
        ' These defaults apply when no rule matches or when dvKeyWords is empty.
        lPayUID = cboPay.SelectedValue
        sBusiness = "0"
        sTaxDed = "0"

        ' cmdSaveCat_Click also strips apostrophes from keywords, so both sides match without
        ' them. A rule saved as "Joe's" is stored as "Joes" and matches the note "Joe's Diner",
        ' which becomes "Joes Diner".
        sNote = sNote.Replace("'", "")

        If frmKeyWords.dvKeyWords.Count > 0 Then
            For i = 0 To frmKeyWords.dvKeyWords.Count - 1
                sKeyWord = frmKeyWords.dvKeyWords(i).Item(1).ToString.ToUpper
                ' Case-insensitive substring test; the first rule in dvKeyWords order that matches wins,
                ' for example rule "SHELL" matches "Shell Oil 1234".
                If Not sNote.ToUpper.IndexOf(sKeyWord) = -1 Then
                    ' Fields 2 to 5 of a dvKeyWords row are read as category, payment type,
                    ' business flag and tax flag, which is the order cmdSaveCat_Click inserts
                    ' them.
                    lCatUID = frmKeyWords.dvKeyWords(i).Item(2)
                    lPayUID = frmKeyWords.dvKeyWords(i).Item(3)
                    sBusiness = frmKeyWords.dvKeyWords(i).Item(4).ToString
                    sTaxDed = frmKeyWords.dvKeyWords(i).Item(5).ToString
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        frmKeyWords.ShowDialog()
    End Sub

    Private Sub btnRollBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRollBack.Click
        frmImportDates.ShowDialog()
    End Sub

    ''' <summary>
    ''' Applies the style manager's base colour to ButtonX controls on the form and inside PanelEx
    ''' containers one level down, to SwitchButton off-colours in those panels, and to txtFile's
    ''' custom button. Controls nested any deeper are not reached.
    ''' </summary>
    Public Sub SetBtnColor()

        Dim obj, obj2 As Control
        Dim objButton As DevComponents.DotNetBar.ButtonX
        Dim switch As DevComponents.DotNetBar.Controls.SwitchButton

        For Each obj In Me.Controls()
            If TypeOf (obj) Is DevComponents.DotNetBar.ButtonX Then
                objButton = CType(obj, DevComponents.DotNetBar.ButtonX)

                objButton.SymbolColor = frmMain.StyleManager1.MetroColorParameters.BaseColor

            ElseIf TypeOf (obj) Is DevComponents.DotNetBar.PanelEx Then
                For Each obj2 In obj.Controls

                    If TypeOf (obj2) Is DevComponents.DotNetBar.ButtonX Then
                        objButton = CType(obj2, DevComponents.DotNetBar.ButtonX)
                        objButton.SymbolColor = frmMain.StyleManager1.MetroColorParameters.BaseColor

                    ElseIf TypeOf (obj2) Is DevComponents.DotNetBar.Controls.SwitchButton Then
                        switch = CType(obj2, DevComponents.DotNetBar.Controls.SwitchButton)
                        switch.OffBackColor = frmMain.StyleManager1.MetroColorParameters.BaseColor
                    End If

                Next

            End If

        Next
        txtFile.ButtonCustom.SymbolColor = frmMain.StyleManager1.MetroColorParameters.BaseColor

    End Sub

    ''' <summary>
    ''' Saves a keyword rule from the rule panel. The checks run in order and only the first failure
    ''' is reported, and a keyword that already exists is refused.
    ''' </summary>
    Private Sub cmdSaveCat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveCat.Click

        Dim cmd As New SQLite.SQLiteCommand

        Dim bGood As Boolean = True
        Dim iID As Integer = 0
        Dim sSQL As String = ""

        ' check for valid data first
        '---valid category selected?
        If cboRuleCat.SelectedIndex < 0 Then
            bGood = False
            frmMain.ErrorMsg("No category selected!")
        End If

        '---valid payment type selected?
        If bGood Then
            If cboRulePayType.SelectedIndex < 0 Then
                frmMain.ErrorMsg("No Payment Type selected")
                bGood = False
            End If
        End If

        '---valid key word?
        If bGood Then
            If txtKeyWord.Text.Trim = "" Then
                bGood = False
                frmMain.ErrorMsg("No keyword entered!")
            End If
        End If

        If bGood Then
            ' An exact match on the cleaned keyword, which is the same form that the insert below
            ' stores.
            sSQL = "SELECT WordUID FROM KeyWords WHERE KeyWord=@KeyWord LIMIT 1"
            Try
                With cmd
                    .Connection = cnl
                    .CommandType = CommandType.Text
                    .CommandText = sSQL
                    .Parameters.AddWithValue("@KeyWord", txtKeyWord.Text.Trim.Replace("'", ""))
                End With
                ' When no row matches, ExecuteScalar returns Nothing, which VB turns into 0 in
                ' iID. A query error is swallowed and also leaves iID at 0.
                iID = cmd.ExecuteScalar
            Catch ex As Exception
            End Try

            If iID = 0 Then

                Try
                    With cmd
                        .Connection = cnl
                        .CommandType = CommandType.Text
                        .CommandText = "INSERT INTO KeyWords(KeyWord,CatUID,TypeUID,Business,TaxDed) VALUES(" & vbCrLf & _
                            "@KeyWord," & vbCrLf & _
                            "@CatUID," & vbCrLf & _
                            "@TypeUID," & vbCrLf & _
                            "@Business," & vbCrLf & _
                            "@TaxDed)"

                        ' Clears the @KeyWord parameter left from the lookup, since the same
                        ' command object is reused.
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@KeyWord", txtKeyWord.Text.Trim.Replace("'", ""))
                        .Parameters.AddWithValue("@CatUID", cboRuleCat.SelectedValue)
                        .Parameters.AddWithValue("@TypeUID", cboRulePayType.SelectedValue)
                        .Parameters.AddWithValue("@Business", IIf(chkBusiness.Checked, 1, 0))
                        .Parameters.AddWithValue("@TaxDed", IIf(chkTaxDed.Checked, 1, 0))

                        .ExecuteNonQuery()

                    End With
                    frmMain.Saved()
                    ' Refreshes dvKeyWords so ParseIt uses the new rule on the next import.
                    frmKeyWords.LoadKeyWords()
                Catch ex As Exception
                    frmMain.ErrMsg(ex)
                End Try

            Else
                frmMain.InfoBox("Duplicate rule")
            End If
        End If
        cmd.Dispose()
    End Sub

    ''' <summary>
    ''' Switching the header option re-reads the current file once a grid has loaded, so the first
    ''' line moves between the headers and the data.
    ''' </summary>
    Private Sub chkHeaderRow_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkHeaderRow.CheckedChanged
        If MergeGrid.RowCount = 0 Then Exit Sub
        ReadFile(txtFile.Text)
    End Sub
End Class
