' Builds the expense grid's columns, keeps the Categories and PaymentTypes lookup lists, and
' handles the expense buttons: new, edit, delete, export, filter and a grouped summary query. All
' SQL runs on the shared connection cnl. The category and payment editors share one bIsNew flag.
' An Add button sets it so the next Save inserts, and selecting a grid row clears it so Save
' updates that row instead. Export and delete both read expense rows from dvE, and LoadSummary
' leaves its totals in dvR.
Imports System.Data.SQLite
Imports System.IO

Partial Public Class frmMain
    Inherits DevComponents.DotNetBar.Metro.MetroForm

#Region "Expense Labels Tab"
    ''' <summary>
    ''' Column order is relied on elsewhere: index 0 is the hidden ExpenseUID, read by cmdEdit as
    ''' Cells(0), and index 1 is Date, which DataGrid_CellFormatting picks out by ColumnIndex 1.
    ''' User reordering only changes display order, so these indexes stay valid. iTot starts at the
    ''' grid's width and loses each fixed column's width as it is added.
    ''' </summary>
    Private Sub SetExpCols()
        Dim cCurCol As DevComponents.DotNetBar.Controls.DataGridViewCheckBoxXColumn
        Dim col As DataGridViewTextBoxColumn
        Dim iTot As Int32
        iTot = DataGrid.Width
        DataGrid.Columns.Clear()
        col = New DataGridViewTextBoxColumn
        With col
            .DataPropertyName = "ExpenseUID"
            ' The first four columns are frozen together so date, amount and category stay in view
            ' while the wider columns scroll sideways.
            .Frozen = True
            .Visible = False
        End With
        DataGrid.Columns.Add(col)
        col = New DataGridViewTextBoxColumn
        With col
            .Name = "Date"
            .DataPropertyName = "DatePaid"
            .HeaderText = "Date"
            .Width = 68
            .DefaultCellStyle.Format = "MM/dd/yyyy"
            .SortMode = DataGridViewColumnSortMode.Automatic
            .Frozen = True
        End With
        DataGrid.Columns.Add(col)
        iTot -= col.Width
        col = New DataGridViewTextBoxColumn
        With col
            .DataPropertyName = "Amount"
            .HeaderText = "Amount"
            .Name = "Amount"
            .Width = 72
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .DefaultCellStyle.Format = "c"
            .SortMode = DataGridViewColumnSortMode.Automatic
            .Frozen = True
        End With
        DataGrid.Columns.Add(col)
        iTot -= col.Width
        col = New DataGridViewTextBoxColumn
        With col
            .Name = "Cat"
            .DataPropertyName = "Category"
            .HeaderText = "Category"
            .MinimumWidth = 150
            .SortMode = DataGridViewColumnSortMode.Automatic
            .Frozen = True
        End With
        DataGrid.Columns.Add(col)
        iTot -= col.Width
        col = New DataGridViewTextBoxColumn
        With col
            .Name = "Type"
            .DataPropertyName = "Description"
            .HeaderText = "Type"
            .MinimumWidth = 120
            .SortMode = DataGridViewColumnSortMode.Automatic
        End With
        DataGrid.Columns.Add(col)
        iTot -= col.Width
        ' Check-box columns bind the Business and TaxDed true/false values directly.
        cCurCol = New DevComponents.DotNetBar.Controls.DataGridViewCheckBoxXColumn
        With cCurCol
            .Name = "Business"
            .DataPropertyName = "Business"
            .HeaderText = "Business"
            .Width = 56
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        End With
        DataGrid.Columns.Add(cCurCol)
        iTot -= cCurCol.Width
        cCurCol = New DevComponents.DotNetBar.Controls.DataGridViewCheckBoxXColumn
        With cCurCol
            .Name = "TaxDed"
            .DataPropertyName = "TaxDed"
            .HeaderText = "Tax Ded"
            .Width = 58
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        End With
        DataGrid.Columns.Add(cCurCol)
        iTot -= cCurCol.Width
        col = New DataGridViewTextBoxColumn
        With col
            .Name = "Note"
            .DataPropertyName = "Note"
            .HeaderText = "Note"
            .Width = DataGrid.Width - iTot
            .SortMode = DataGridViewColumnSortMode.Automatic
            ' Fill mode lets the grid stretch Note over whatever width the other columns leave.
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        End With
        DataGrid.Columns.Add(col)
        DataGrid.Columns(0).Visible = False
        DataGrid.AllowUserToOrderColumns = True
        DataGrid.AllowUserToResizeColumns = True
        DataGrid.ScrollBars = ScrollBars.Both
    End Sub
#End Region

#Region "Category"
    ''' <summary>
    ''' Loads the non-deleted categories, sorted case-insensitively, into a two-column grid: the
    ''' hidden CatUID at index 0 and the name at index 1, the indexes FindCat, save and delete read.
    ''' It also resets bIsNew, so after a reload Save updates the selected row. Any exception is
    ''' swallowed, leaving the grid in whatever state it had reached.
    ''' </summary>
    Private Sub LoadCatDataGrid()
        Dim SQL As String
        Dim da As System.Data.SQLite.SQLiteDataAdapter
        Dim ds As New DataSet
        Dim dv As System.Data.DataView = Nothing
        Dim col As DataGridViewTextBoxColumn
        bIsNew = False
        Try
            SQL = "SELECT CatUID, Category FROM Categories WHERE IsDeleted=0 ORDER BY Category COLLATE NOCASE"
            da = New SQLiteDataAdapter(SQL, cnl)
            da.Fill(ds, "Cats")
            dv = ds.Tables(0).DefaultView
            CatGrid.Columns.Clear()
            ' The old source is detached before the columns are rebuilt; the new view is bound
            ' only after both columns exist.
            CatGrid.DataSource = Nothing
            col = New DataGridViewTextBoxColumn
            With col
                .DataPropertyName = "CatUID"
                .HeaderText = ""
                .Visible = False
            End With
            CatGrid.Columns.Add(col)
            col = New DataGridViewTextBoxColumn
            With col
                .DataPropertyName = "Category"
                ' Sized to the grid's width less a small margin so the single visible column spans
                ' the list.
                .MinimumWidth = CatGrid.Width - 4
                .SortMode = DataGridViewColumnSortMode.Automatic
            End With
            CatGrid.Columns.Add(col)
            CatGrid.DataSource = dv
        Catch ex As Exception

        End Try

    End Sub
   
    ''' <summary>
    ''' Moves the current cell row by row until the first category containing the typed text,
    ''' compared in upper case. Each move fires CatGrid_CurrentCellChanged, which loads that name
    ''' into txtCat and clears bIsNew. For example, "foo" over Auto, Food, Gas stops on Food. Empty
    ''' text matches the first row, because IndexOf("") is 0. With no match, the selection ends on
    ''' the last row.
    ''' </summary>
    Private Sub FindCat(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFindCat.TextChanged
        Dim iRow As Int32
        Dim sCat As String
        Dim sTextToFind = txtFindCat.Text.Trim.ToUpper
        For iRow = 0 To CatGrid.RowCount - 1
            CatGrid.CurrentCell = CatGrid.Rows(iRow).Cells(1)
            sCat = CatGrid.CurrentRow.Cells(1).Value.ToString.ToUpper
            If sCat.IndexOf(sTextToFind) <> -1 Then
                Exit For    'if found, exit
            End If
        Next
    End Sub
    ''' <summary>
    ''' Clearing the editor and setting bIsNew makes the next cmdSaveCat insert; clicking any grid
    ''' row first switches it back to updating.
    ''' </summary>
    Private Sub cmdAddCat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddCat.Click
        txtCat.Text = ""
        txtCat.Focus()
        bIsNew = True   'flag as new cat
    End Sub

    ''' <summary>
    ''' A soft delete: the row stays in Categories with IsDeleted=1. It drops out of this list, yet
    ''' the summary's join still finds it for older expenses.
    ''' </summary>
    Private Sub cmdDeleteCat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteCat.Click
        If YesNo("Delete selected Category?", False) Then
            Dim cmd As New SQLiteCommand
            With cmd
                .Connection = cnl
                .CommandType = CommandType.Text
                .CommandText = "UPDATE Categories " _
                    & "SET IsDeleted=1 " _
                    & "WHERE CatUID=@CatUID"
                .Parameters.AddWithValue("@CatUID", CatGrid.CurrentRow.Cells(0).Value)
                .ExecuteNonQuery()
            End With
            ' Clearing the search box fires FindCat, which with empty text reselects the first row
            ' before the reload.
            txtFindCat.Text = ""
            txtCat.Text = ""
            cmd.Dispose()
            LoadCatDataGrid()
        End If
    End Sub
#End Region

#Region "Payment Types"
    ''' <summary>
    ''' Same load as LoadCatDataGrid, with hidden TypeUID at index 0 and Description at index 1.
    ''' Unlike the category loader, it leaves bIsNew as it is.
    ''' </summary>
    Private Sub LoadPayDataGrid()
        Dim SQL As String
        Dim da As System.Data.SQLite.SQLiteDataAdapter
        Dim ds As New DataSet
        Dim dv As System.Data.DataView = Nothing
        Dim col As DataGridViewTextBoxColumn
        Try
            SQL = "SELECT TypeUID, Description FROM PaymentTypes WHERE IsDeleted=0 ORDER BY Description COLLATE NOCASE"
            da = New SQLiteDataAdapter(SQL, cnl)
            da.Fill(ds, "Types")
            dv = ds.Tables(0).DefaultView
            PayGrid.Columns.Clear()
            PayGrid.DataSource = Nothing
            col = New DataGridViewTextBoxColumn
            With col
                .DataPropertyName = "TypeUID"
                .HeaderText = ""
                .Visible = False
            End With
            PayGrid.Columns.Add(col)
            col = New DataGridViewTextBoxColumn
            With col
                .DataPropertyName = "Description"
                .HeaderText = "Payment Type"
                .MinimumWidth = PayGrid.Width - 4
                .SortMode = DataGridViewColumnSortMode.Automatic
            End With
            PayGrid.Columns.Add(col)
            PayGrid.DataSource = dv
        Catch ex As Exception

        End Try

    End Sub
    
    ''' <summary>
    ''' Same search as FindCat: each row it passes becomes current, and PayGrid_CurrentCellChanged
    ''' copies it into txtPay.
    ''' </summary>
    Private Sub FindPay(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFindPay.TextChanged
        Dim iRow As Int32
        Dim sDesc As String
        Dim sTextToFind = txtFindPay.Text.Trim.ToUpper
        For iRow = 0 To PayGrid.RowCount - 1
            PayGrid.CurrentCell = PayGrid.Rows(iRow).Cells(1)
            sDesc = PayGrid.CurrentRow.Cells(1).Value.ToString.ToUpper
            If sDesc.IndexOf(sTextToFind) <> -1 Then
                Exit For    'if found, exit
            End If
        Next
    End Sub

    Private Sub cmdAddPay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddPay.Click
        txtPay.Text = ""
        txtPay.Focus()
        bIsNew = True
    End Sub

    ''' <summary>
    ''' Soft delete by IsDeleted=1, as for categories.
    ''' </summary>
    Private Sub cmdDeletePay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeletePay.Click
        If YesNo("Delete selected Payment Type?", False) Then
            Dim cmd As New SQLiteCommand
            With cmd
                .Connection = cnl
                .CommandType = CommandType.Text
                ' SQLite column names are case-insensitive, so TYpeUID names the TypeUID column.
                .CommandText = "UPDATE PaymentTypes " _
                    & "SET IsDeleted=1 " _
                    & "WHERE TYpeUID=@TypeUID"
                .Parameters.AddWithValue("@TypeUID", PayGrid.CurrentRow.Cells(0).Value)
                .ExecuteNonQuery()
            End With
            txtFindPay.Text = ""
            txtPay.Text = ""
            LoadPayDataGrid()
            cmd.Dispose()
        End If
    End Sub
#End Region

#Region "Category and Payment Type"
    ''' <summary>
    ''' Shows the FlashMsg form modally, centred on this form, with the text "Saved..."; export
    ''' calls it after writing a file.
    ''' </summary>
    Public Sub Saved()
        Dim m As New FlashMsg
        m.StartPosition = FormStartPosition.CenterParent
        m.sMsg = "Saved..."
        m.ShowDialog()
    End Sub
    ''' <summary>
    ''' bIsNew chooses between inserting a new category and renaming the one on the grid's current
    ''' row. Blank or whitespace-only text does nothing.
    ''' </summary>
    Private Sub cmdSaveCat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveCat.Click
        Dim cmd As New SQLiteCommand
        Dim sCat As String = txtCat.Text
        If txtCat.Text.Trim <> "" Then
            With cmd
                .Connection = cnl
                .CommandType = CommandType.Text
                If bIsNew Then
                    .CommandText = "INSERT INTO Categories(Category,IsDeleted) " _
                        & "VALUES(@Category,0)"
                Else
                    .CommandText = "UPDATE Categories " _
                        & "SET Category=@Category WHERE " _
                        & "CatUID=@CatUID"
                    .Parameters.AddWithValue("@CatUID", CatGrid.CurrentRow.Cells(0).Value)
                End If
                ' The name is trimmed and stripped of single quotes, so " Bob's Gas " is stored as
                ' "Bobs Gas".
                .Parameters.AddWithValue("@Category", txtCat.Text.Trim.Replace("'", ""))
                .ExecuteNonQuery()
            End With
            LoadCatDataGrid()
            ' Putting the typed text into the search box fires FindCat after the reload. That
            ' moves the selection and refills txtCat, which the next line then clears, leaving
            ' bIsNew False.
            txtFindCat.Text = sCat
            txtCat.Text = ""
            cmd.Dispose()

        End If
    End Sub

    ''' <summary>
    ''' Same insert-or-rename choice as cmdSaveCat, for payment types, with the same trimming, quote
    ''' removal and reselection through the search box.
    ''' </summary>
    Private Sub cmdSavePay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSavePay.Click
        Dim cmd As New SQLiteCommand
        Dim sType As String = txtPay.Text
        If txtPay.Text.Trim <> "" Then
            With cmd
                .Connection = cnl
                .CommandType = CommandType.Text
                If bIsNew Then
                    .CommandText = "INSERT INTO PaymentTypes(Description,IsDeleted) " _
                        & "VALUES(@Description,0)"
                Else
                    .CommandText = "UPDATE PaymentTypes " _
                        & "SET Description=@Description WHERE " _
                        & "TypeUID=@TypeUID"
                    .Parameters.AddWithValue("@TypeUID", PayGrid.CurrentRow.Cells(0).Value)
                End If
                .Parameters.AddWithValue("@Description", txtPay.Text.Trim.Replace("'", ""))
                .ExecuteNonQuery()
            End With
            LoadPayDataGrid()
            txtFindPay.Text = sType
            txtPay.Text = ""
            cmd.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Any row change puts its name in the editor and switches Save to update mode. While the grid
    ''' is being rebuilt there may be no current row or a null value, and the exception from that is
    ''' ignored.
    ''' </summary>
    Private Sub CatGrid_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CatGrid.CurrentCellChanged
        Try
            txtCat.Text = CatGrid.CurrentRow.Cells(1).Value.ToString
            bIsNew = False
        Catch ex As Exception
            'just ignore for now
        End Try
    End Sub

    Private Sub PayGrid_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PayGrid.CurrentCellChanged
        Try
            txtPay.Text = PayGrid.CurrentRow.Cells(1).Value.ToString
            bIsNew = False
        Catch ex As Exception
            'just ignore for now
        End Try
    End Sub

#End Region

#Region "Buttons"
    ''' <summary>
    ''' A new frmPayment instance opens in new mode; LoadHist runs once the dialog closes.
    ''' </summary>
    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        Dim p As New frmPayment
        With p
            .bIsNew = True
            .ShowDialog()
        End With
        LoadHist()
    End Sub

    ''' <summary>
    ''' Writes every row of dvE, in the view's current order, as comma-separated or tab-delimited
    ''' text, with a header line.
    ''' </summary>
    Private Sub cmdExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExport.Click
        Dim newSW As StreamWriter = Nothing
        Dim s, sDelim, t, strNote As String
        Dim iCnt As Int32
        s = ""
        Try
            'this writes records to file
            If radCSV.Checked Then
                t = "csv files (*.csv)|*.csv|All files (*.*)|*.*"   'create CSV
                sDelim = ","
            Else
                t = "txt files (*.txt)|*.txt|All files (*.*)|*.*"   'create Tab delimited txt file
                sDelim = vbTab
            End If
            With SaveFileDialog1
                ' The name is reset first, so a cancelled dialog leaves it empty and the check
                ' below skips the export.
                .FileName = ""
                .Filter = t
                .ShowDialog()
            End With
            If Not String.IsNullOrEmpty(SaveFileDialog1.FileName) Then
                newSW = New StreamWriter(SaveFileDialog1.FileName) 'Open the file for write
                'Write the header
                s = "Date" + sDelim + "Amount" + sDelim + "Category" + sDelim + "Type" + sDelim + "Business" + sDelim + "Tax Ded" + sDelim + "Note"
                newSW.WriteLine(s)  'Column Headers
                For iCnt = 0 To dvE.Count - 1
                    s = dvE(iCnt).Item("DatePaid").ToString.Trim + sDelim
                    ' Amounts go through FormatCurrency, so 1234.5 may become $1,234.50 in a
                    ' comma-grouping culture. The comma then makes CsvField quote it in CSV.
                    s += CsvField(FormatCurrency(dvE(iCnt).Item("Amount").ToString.Trim), sDelim) + sDelim
                    s += CsvField(dvE(iCnt).Item("Category").ToString.Trim, sDelim) + sDelim
                    s += CsvField(dvE(iCnt).Item("Description").ToString.Trim, sDelim) + sDelim
                    ' True becomes Yes and False becomes an empty field.
                    s += dvE(iCnt).Item("Business").ToString.Trim.Replace("True", "Yes").Replace("False", "") + sDelim
                    s += dvE(iCnt).Item("TaxDed").ToString.Trim.Replace("True", "Yes").Replace("False", "") + sDelim
                    ' CR-LF pairs are removed from notes so each record stays on one line of the
                    ' file.
                    strNote = dvE(iCnt).Item("Note").ToString.Trim.Replace(ControlChars.CrLf, "")
                    s += CsvField(strNote, sDelim)
                    newSW.WriteLine(s)
                Next
                newSW.Close()
                Saved()
                If chkOpen.Checked Then
                    Process.Start(SaveFileDialog1.FileName)
                End If
            End If
        Catch ex As Exception
            ' The writer is closed on failure so the file is not left held open before the error
            ' is shown.
            If newSW IsNot Nothing Then newSW.Close()
            ErrorMsg(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A CSV field holding a comma or a quote is quoted, with its quotes doubled, so it stays one
    ''' column; tab-delimited fields are written as they are.
    ''' </summary>
    Private Function CsvField(ByVal sField As String, ByVal sDelim As String) As String
        ' For example, a "b" becomes "a ""b""" inside quotes.
        If sDelim = "," AndAlso (sField.Contains(",") Or sField.Contains("""")) Then Return """" & sField.Replace("""", """""") & """"
        Return sField
    End Function
#End Region

    ''' <summary>
    ''' Switching the filter on with no saved filter text opens frmFilter first. If gsFilter is
    ''' Nothing, the Trim call throws and the dialog is skipped. Either way LoadHist runs
    ''' afterwards.
    ''' </summary>
    Public Sub chkFilter_ValueChanged(sender As Object, e As EventArgs) Handles chkFilter.ValueChanged
        Try
            If chkFilter.Value = True AndAlso gsFilter.Trim = "" Then
                frmFilter.ShowDialog()
            End If
        Catch
        End Try
        LoadHist()
    End Sub

    ''' <summary>
    ''' Only column 1, the Date column, is reformatted. A null or non-date value makes CDate throw,
    ''' and the cell then keeps its default formatting.
    ''' </summary>
    Private Sub DataGrid_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGrid.CellFormatting
        'format expense list date
        Try
            If e.ColumnIndex = 1 Then
                e.Value = Format(CDate(e.Value), "MM/dd/yyyy")
                e.FormattingApplied = True
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the list deletes, this removes Expenses rows outright. The progress bar counts one
    ''' step per selected row.
    ''' </summary>
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim loRow As DataGridViewRow
        Dim cmd As SQLiteCommand
        Try
            If YesNo("PERMANENTLY Delete selected Expense record(s)?", True) Then
                cmd = New SQLiteCommand
                Cursor = Cursors.WaitCursor
                PB.Maximum = DataGrid.SelectedRows.Count
                PB.Minimum = 0
                PB.Value = 0
                PB.Visible = True
                For Each loRow In DataGrid.SelectedRows
                    With cmd
                        .Connection = cnl
                        .CommandType = CommandType.Text
                        .CommandText = "DELETE FROM Expenses WHERE ExpenseUID=@ExpenseUID"
                        ' One command is reused for every row, so its parameters are cleared
                        ' before each new ExpenseUID is added.
                        .Parameters.Clear()
                        ' The id comes from dvE at the grid row's index, so this depends on the
                        ' grid rows lining up with dvE's rows.
                        .Parameters.AddWithValue("@ExpenseUID", dvE(loRow.Index).Item(0))
                        .ExecuteNonQuery()
                    End With
                    PB.Value += 1
                Next
                cmd.Dispose()
                Cursor = Cursors.Default
                PB.Visible = False
                ' The count shown is read from the selection before LoadHist refreshes the grid.
                InfoBox(DataGrid.SelectedRows.Count.ToString + " record(s) deleted.")
                LoadHist()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Serves both the Edit button and a double-click on the grid. With no current row, row 0 is
    ''' used.
    ''' </summary>
    Private Sub cmdEdit_Click(sender As Object, e As EventArgs) Handles cmdEdit.Click, DataGrid.DoubleClick
        Dim dAmt As Double
        Dim sdate As String
        Dim iRow As Int32
        Try
            iRow = DataGrid.CurrentRow.Index
        Catch ex As Exception
            iRow = 0
        End Try
        Try
            dAmt = DataGrid.Rows(iRow).Cells("Amount").Value
            ' The amount's sign is split off: the payment form gets the magnitude, and chkDeposit
            ' is checked when the stored amount is positive. So -45 shows 45 unchecked, and 120
            ' shows 120 checked.
            If dAmt < 0 Then dAmt *= -1
            sdate = DataGrid.Rows(iRow).Cells("Date").Value.ToString
            sdate = Format$(CDate(sdate), "MM/dd/yyyy")
            ' This uses the form's default instance, not a new one as cmdNew does. Category and
            ' payment type are passed as text to its find boxes, and the id comes from hidden
            ' column 0. Any failure, such as an empty grid or a null cell, skips the dialog
            ' silently.
            With frmPayment
                .chkDeposit.Checked = CDbl(DataGrid.Rows(iRow).Cells("Amount").Value) > 0
                .bIsNew = False
                .lExpUID = DataGrid.Rows(iRow).Cells(0).Value 'expense id
                .diExpDate.Value = sdate
                .txtCatFind.Text = DataGrid.Rows(iRow).Cells("Cat").Value.ToString
                .txtPayFind.Text = DataGrid.Rows(iRow).Cells("Type").Value.ToString
                .dblAmount.Value = dAmt
                .chkBusiness.Checked = DataGrid.Rows(iRow).Cells("Business").Value
                .chkDeduct.Checked = DataGrid.Rows(iRow).Cells("TaxDed").Value
                .txtNote.Text = DataGrid.Rows(iRow).Cells("Note").Value.ToString
                .ShowDialog()
            End With
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Builds a WHERE clause from the date range, the business and deductible checks and the
    ''' amount-sign options. It then sums Amount per category or per payment type into dvR. A start
    ''' date after the end date stops it with an error and leaves dvR as it was.
    ''' </summary>
    Private Sub LoadSummary()
        Dim st, sql As String
        Dim q As String
        Dim ds As DataSet
        Dim ok As Boolean
        Dim daR As SQLiteDataAdapter
        ds = New DataSet
        sql = ""
        ok = True
        st = ""
        If dtStart.Value <= dtEnd.Value Then
            ' Whenever the query runs, this date clause is present, so later conditions are
            ' appended with AND.
            sql += "WHERE (DatePaid >= @StartDate AND DatePaid <= @EndDate)"
        Else
            ErrorMsg("Invalid date(s)")
            ok = False
        End If
        If ok Then
            If chkBusiness.Checked And chkDeduct.Checked Then
                'Both business & deductible
                If sbAndOr.Value Then
                    st = "(Business=1 AND TaxDed=1)"
                Else
                    st = "(Business=1 OR TaxDed=1)"  'OR
                End If
                If sql.Length <> 0 Then
                    sql += " AND " + st
                Else
                    sql = " WHERE " + st
                End If
            Else
                'only business
                If chkBusiness.Checked Then
                    If sql.Length <> 0 Then
                        sql += ControlChars.CrLf + "AND Business=1"
                    Else
                        sql = ControlChars.CrLf + "WHERE  Business=1"
                    End If
                    ' gbBusiness and gbTaxDed are only set when a single box is checked, and
                    ' nothing here sets them back to False.
                    gbBusiness = True
                End If
                'only Tax Deductible
                If chkDeduct.Checked Then
                    If sql.Length <> 0 Then
                        sql += ControlChars.CrLf + "AND TaxDed=1"
                    Else
                        sql += ControlChars.CrLf + "WHERE TaxDed=1"
                    End If
                    gbTaxDed = True
                End If
            End If
            ' radExclude keeps only negative amounts and radDeposits only positive ones.
            If radExclude.Checked Then
                sql += " AND exp.Amount < 0"
            End If
            If radDeposits.Checked Then
                sql += " AND exp.Amount > 0"
            End If
            ' LEFT OUTER JOIN keeps expenses whose category or type has no match, grouping them
            ' under a null name. HAVING drops groups whose sum nets to zero, so +50 and -50 in one
            ' category vanish.
            If radCat.Checked Then
                q = "SELECT" + ControlChars.CrLf _
                    + "cat.Category as Category, " + ControlChars.CrLf _
                    + "Sum(exp.Amount) as Amount" + ControlChars.CrLf _
                    + "FROM Expenses exp" + ControlChars.CrLf _
                    + "LEFT OUTER JOIN Categories cat on cat.CatUID=exp.CatUID " + ControlChars.CrLf _
                    + sql + ControlChars.CrLf _
                    + "GROUP BY cat.Category" + ControlChars.CrLf _
                    + "HAVING Amount <> 0"
            Else
                q = "SELECT" + ControlChars.CrLf _
                    + "pay.Description as Description, " + ControlChars.CrLf _
                    + "Sum(exp.Amount) as Amount" + ControlChars.CrLf _
                    + "FROM Expenses exp" + ControlChars.CrLf _
                    + "LEFT OUTER JOIN PaymentTypes pay on pay.TypeUID=exp.PayUID" + ControlChars.CrLf _
                    + sql + ControlChars.CrLf _
                    + "GROUP BY pay.Description" + ControlChars.CrLf _
                    + "HAVING Amount <> 0"
            End If
            Try
                daR = New SQLiteDataAdapter(q, cnl)
                ' Both bounds are bound as yyyy/MM/dd text, and the range includes both end dates.
                daR.SelectCommand.Parameters.AddWithValue("@StartDate", Format(dtStart.Value, "yyyy/MM/dd"))
                daR.SelectCommand.Parameters.AddWithValue("@EndDate", Format(dtEnd.Value, "yyyy/MM/dd"))
                ' An error while running the query is swallowed, leaving dvR unchanged; an empty
                ' result shows the no-records message instead.
                daR.Fill(ds, "Recent")
                dvR = ds.Tables(0).DefaultView
                If dvR.Count < 1 Then
                    InfoBox("No records found that match report parameters!")
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub
End Class
