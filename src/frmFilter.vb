' Edits the filter used by the main form's history list. On load it fills a category grid and a
' payment-type grid from SQLite, then restores switches, dates, keyword and selected rows from
' module-level globals. Save turns the enabled switches into a WHERE clause text, writes that
' clause and every switch state back to the same globals, copies the clause to the clipboard and
' has the main form reload its history. The CheckedChanged and ValueChanged handlers only enable
' or disable the dependent controls; Load and Clear call them directly so enabled states match the
' switches they just set.
Imports System.Data.SQLite
Public Class frmFilter
    ''' <summary>
    ''' The grids must be loaded before the row-selection loops at the end, and the switches must be
    ''' set before their handlers are called.
    ''' </summary>
    Private Sub frmFilter_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim i As Integer

        SetDataGridStyle(Me.CatGrid, True)
        SetDataGridStyle(Me.PayGrid, True)

        SetCboLook(Me.CatGrid)
        SetCboLook(Me.PayGrid)

        LoadCats()
        LoadPayTypes()

        chkDateRange.Value = gbDateRange
        chkOptions.Value = gbOptions
        chkCategory.Value = gbCategory
        chkPayType.Value = gbPayType
        chkPositives.Value = gbPositives
        ' These handlers ignore sender and e and read only the switch values, so passing Nothing
        ' is enough to sync the dependent controls.
        chkDateRange_CheckedChanged(Nothing, Nothing)
        chkOptions_CheckedChanged(Nothing, Nothing)
        chkCategory_CheckedChanged(Nothing, Nothing)
        chkPayType_CheckedChanged(Nothing, Nothing)

        ' A filter Set without a date range, over no rows, leaves the dates empty.
        If gsStartDate <> "" Then dtStart.Value = CDate(gsStartDate)
        If gsEndDate <> "" Then dtEnd.Value = CDate(gsEndDate)

        chkBusiness.Checked = gbBusiness
        chkDeduct.Checked = gbTaxDed
        chkDeposits.Enabled = gbPositives
        chkNote.Value = gbNote
        txtKeyWord.Text = gsKeyWord

        ' The And/Or switch matters only when both flags were saved; otherwise it is left disabled
        ' and keeps its designer value.
        If gbBusiness And gbTaxDed Then
            sbAndOr.Enabled = True
            sbAndOr.Value = gbAndOr
        Else
            sbAndOr.Enabled = False
        End If

        ' Makes the row whose hidden UID (cell 0) equals the saved id current, because Save reads
        ' the choice through CurrentRow. If no row matches, the grid keeps its default current
        ' row.
        If gbCategory = True Then
            For i = 0 To CatGrid.RowCount - 1
                If CInt(CatGrid.Rows(i).Cells(0).Value) = giCatUID Then
                    Me.CatGrid.CurrentCell = Me.CatGrid.Rows(i).Cells(1)
                    Exit For
                End If
            Next
        End If


        If gbPayType = True Then
            For i = 0 To PayGrid.RowCount - 1
                If CInt(PayGrid.Rows(i).Cells(0).Value) = giPayUID Then
                    Me.PayGrid.CurrentCell = Me.PayGrid.Rows(i).Cells(1)
                    Exit For
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Incremental search that moves the current cell down from the top and stops at the first
    ''' category containing the typed text, ignoring case. For example, " gas " becomes "GAS" and
    ''' stops on "Gasoline". Empty text stops on the first row, since IndexOf("") is 0. With no
    ''' match, the last row is left current.
    ''' </summary>
    Private Sub FindCat(sender As System.Object, e As System.EventArgs) Handles txtFindCat.TextChanged
        Dim i As Integer
        Dim sCat As String
        Dim sFind As String

        sFind = Me.txtFindCat.Text.Trim.ToUpper

        For i = 0 To CatGrid.RowCount - 1
            CatGrid.CurrentCell = Me.CatGrid.Rows(i).Cells(1)
            sCat = CatGrid.CurrentRow.Cells(1).Value.ToString.ToUpper

            If sCat.IndexOf(sFind) <> -1 Then
                Exit For
            End If

        Next
    End Sub

    ''' <summary>
    ''' Same search as FindCat, run over the payment-type grid.
    ''' </summary>
    Private Sub FindPay(sender As System.Object, e As System.EventArgs) Handles txtPayFind.TextChanged
        Dim i As Integer
        Dim sPay As String
        Dim sFind As String

        sFind = Me.txtPayFind.Text.Trim.ToUpper

        For i = 0 To PayGrid.RowCount - 1
            PayGrid.CurrentCell = Me.PayGrid.Rows(i).Cells(1)
            sPay = PayGrid.CurrentRow.Cells(1).Value.ToString.ToUpper

            If sPay.IndexOf(sFind) <> -1 Then
                Exit For
            End If

        Next
    End Sub

    ''' <summary>
    ''' Binds non-deleted categories, sorted case-insensitively, to CatGrid through a DataView.
    ''' Columns are built by hand so that column 0 is the hidden CatUID and column 1 the name; Load,
    ''' FindCat and Save all rely on those indexes. Any exception is swallowed, which leaves the
    ''' grid empty or partly built.
    ''' </summary>
    Private Sub LoadCats()
        Dim cmd As SQLiteCommand = New SQLiteCommand
        Dim TblData As DataView = Nothing
        Dim col As DataGridViewTextBoxColumn
        Dim adp As SQLiteDataAdapter
        Dim ds As New System.Data.DataSet()

        Try
            With cmd
                .Connection = cnl
                .CommandType = CommandType.Text
                .CommandText = "SELECT CatUID,Category FROM Categories WHERE IsDeleted=0 ORDER By Category COLLATE NOCASE"
            End With

            adp = New SQLiteDataAdapter(cmd)

            adp.Fill(ds, "Cats")
            TblData = ds.Tables(0).DefaultView

            Me.CatGrid.Columns.Clear()
            Me.CatGrid.DataSource = Nothing

            col = New DataGridViewTextBoxColumn
            With col
                .DataPropertyName = "CatUID"
                .HeaderText = ""
                .Visible = False
            End With
            Me.CatGrid.Columns.Add(col)

            col = New DataGridViewTextBoxColumn
            With col
                .DataPropertyName = "Category"
                .HeaderText = ""
                ' The name column fills the grid width less 4 pixels.
                .MinimumWidth = Me.CatGrid.Width - 4
                .SortMode = DataGridViewColumnSortMode.Automatic
            End With
            Me.CatGrid.Columns.Add(col)
            Me.CatGrid.DataSource = TblData

        Catch ex As Exception

        End Try

        ' Runs whether or not the query failed, since the Try swallows errors.
        cmd.Dispose()

    End Sub

    ''' <summary>
    ''' Same shape as LoadCats: hidden TypeUID in column 0 and Description in column 1, which Load,
    ''' FindPay and Save index by position.
    ''' </summary>
    Private Sub LoadPayTypes()
        Dim cmd As SQLiteCommand = New SQLiteCommand
        Dim TblData As DataView = Nothing
        Dim col As DataGridViewTextBoxColumn
        Dim adp As SQLiteDataAdapter
        Dim ds As New System.Data.DataSet()

        Try
            With cmd
                .Connection = cnl
                .CommandType = CommandType.Text
                .CommandText = "SELECT TypeUID,Description FROM PaymentTypes WHERE IsDeleted=0 ORDER By Description COLLATE NOCASE"
            End With

            adp = New SQLiteDataAdapter(cmd)

            adp.Fill(ds, "Pays")
            TblData = ds.Tables(0).DefaultView

            col = New DataGridViewTextBoxColumn
            With col
                .DataPropertyName = "TypeUID"
                .HeaderText = ""
                .Visible = False
            End With
            Me.PayGrid.Columns.Add(col)

            col = New DataGridViewTextBoxColumn
            With col
                .DataPropertyName = "Description"
                .HeaderText = ""
                .MinimumWidth = Me.CatGrid.Width - 4
                .SortMode = DataGridViewColumnSortMode.Automatic
            End With
            Me.PayGrid.Columns.Add(col)
            Me.PayGrid.DataSource = TblData

        Catch ex As Exception

        End Try

        cmd.Dispose()

    End Sub

    ''' <summary>
    ''' Builds the clause step by step. Each step tests sSQL.Length, which is True when non-zero, to
    ''' choose between starting with WHERE and adding AND. Globals change only when bOK stays True;
    ''' an invalid date range still lets the later clauses build, but nothing is committed and the
    ''' form stays open.
    ''' </summary>
    Private Sub Save_Click(sender As System.Object, e As System.EventArgs) Handles Save.Click
        Dim bOK As Boolean
        Dim sSQL As String = ""
        Dim sAndOr As String = ""

        bOK = True
        Try
            ' Cleared first, so only an enabled, valid range writes dates back.
            MainModule.gsStartDate = ""
            MainModule.gsEndDate = ""
            If chkDateRange.Value Then
                If dtStart.Value <= dtEnd.Value Then
                    ' Both bounds are inclusive text literals in yyyy/MM/dd form, where string
                    ' order matches date order.
                    sSQL = sSQL & vbCrLf & "WHERE (DatePaid >= '" & Format(dtStart.Value, "yyyy/MM/dd") & "' AND DatePaid <= '" & Format(dtEnd.Value, "yyyy/MM/dd") & "')"
                    MainModule.gsStartDate = dtStart.Value.ToString
                    MainModule.gsEndDate = dtEnd.Value.ToString
                Else
                    frmMain.ErrorMsg("Invalid dates!")
                    bOK = False
                End If
            End If

            If Me.chkOptions.Value Then
                MainModule.gbBusiness = False
                MainModule.gbTaxDed = False

                ' When both boxes are checked they form one parenthesized clause. For example,
                ' sbAndOr off gives "(Business=1 OR TaxDed=1)", and sbAndOr on gives AND.
                If Me.chkBusiness.Checked And Me.chkDeduct.Checked Then
                    If Me.sbAndOr.Value Then
                        sAndOr = "(Business=1 AND TaxDed=1)"
                    Else
                        sAndOr = "(Business=1 OR TaxDed=1)"
                    End If

                    If sSQL.Length Then
                        sSQL = sSQL & " AND " & sAndOr
                    Else
                        sSQL = " WHERE " & sAndOr
                    End If

                Else

                    ' With only one box checked, each gets its own plain clause.
                    If Me.chkBusiness.Checked Then
                        If sSQL.Length Then
                            sSQL = sSQL & vbCrLf & "AND Business=1"
                        Else
                            sSQL = vbCrLf & "WHERE  Business=1"
                        End If
                        MainModule.gbBusiness = True
                    End If

                    If Me.chkDeduct.Checked Then
                        If sSQL.Length Then
                            sSQL = sSQL & vbCrLf & "AND TaxDed=1"
                        Else
                            sSQL = sSQL & vbCrLf & "WHERE TaxDed=1"
                        End If
                        MainModule.gbTaxDed = True
                    End If
                End If
            End If

            If chkCategory.Value Then
                If sSQL.Length Then
                    ' The id comes from the hidden column of the current row and is put into the
                    ' SQL as bare text.
                    sSQL = sSQL & vbCrLf & "AND exp.CatUID=" & CatGrid.Rows(CatGrid.CurrentRow.Index).Cells(0).Value.ToString
                Else
                    sSQL = sSQL & vbCrLf & "WHERE exp.CatUID=" & CatGrid.Rows(CatGrid.CurrentRow.Index).Cells(0).Value.ToString
                End If
            End If

            If chkPayType.Value Then
                If sSQL.Length Then
                    sSQL = sSQL & vbCrLf & "AND exp.PayUID=" & PayGrid.Rows(PayGrid.CurrentRow.Index).Cells(0).Value.ToString
                Else
                    sSQL = sSQL & vbCrLf & "WHERE exp.PayUID=" & PayGrid.Rows(PayGrid.CurrentRow.Index).Cells(0).Value.ToString
                End If
            End If

            If chkNote.Value Then
                If sSQL.Length Then
                    ' The keyword is trimmed and uppercased, and each single quote is doubled to
                    ' fit inside the SQL literal, so Joe's becomes JOE''S. Comparing against
                    ' Upper(exp.Note) makes the match ignore case.
                    sSQL = sSQL & vbCrLf & "AND Instr(Upper(exp.Note),'" & Me.txtKeyWord.Text.Trim.ToUpper.Replace("'", "''") & "') <> 0"
                Else
                    sSQL = sSQL & vbCrLf & "WHERE Instr(Upper(exp.Note),'" & Me.txtKeyWord.Text.Trim.ToUpper.Replace("'", "''") & "') <> 0"
                End If
            End If

            If Me.chkPositives.Value Then
                ' Adds the positive-amount clause only when both the Positives switch and the
                ' Deposits box are on.
                If Me.chkDeposits.Checked Then
                    If sSQL.Length Then
                        sSQL = sSQL & vbCrLf & "AND Amount > 0"
                    Else
                        sSQL = sSQL & vbCrLf & "WHERE Amount > 0"
                    End If
                End If
            End If

            If bOK Then

                ' Commits the clause and all switch states so the next Load can restore this form.
                MainModule.gsFilter = sSQL
                MainModule.gbDateRange = chkDateRange.Value
                MainModule.gbOptions = chkOptions.Value
                MainModule.gbCategory = chkCategory.Value
                MainModule.gbPayType = chkPayType.Value
                MainModule.gbBusiness = chkBusiness.Checked
                MainModule.gbTaxDed = Me.chkDeduct.Checked
                MainModule.gbAndOr = sbAndOr.Value
                MainModule.gbPositives = chkPositives.Value

                MainModule.gbNote = chkNote.Value
                If MainModule.gbNote = True Then
                    MainModule.gsKeyWord = Me.txtKeyWord.Text
                Else
                    MainModule.gsKeyWord = ""
                End If

                If chkCategory.Value Then
                    ' The cell value is an Object and is converted to the Integer global
                    ' implicitly; 0 means no category.
                    MainModule.giCatUID = CatGrid.Rows(CatGrid.CurrentRow.Index).Cells(0).Value
                Else
                    MainModule.giCatUID = 0
                End If

                If chkPayType.Value Then
                    MainModule.giPayUID = PayGrid.Rows(PayGrid.CurrentRow.Index).Cells(0).Value
                Else
                    MainModule.giPayUID = 0
                End If

                ' The clipboard is cleared first so an empty filter leaves nothing on it.
                Clipboard.Clear()
                If sSQL <> "" Then Clipboard.SetText(sSQL)

                ' The main form's filter switch shows whether any clause was built.
                frmMain.chkFilter.Value = (gsFilter.Trim <> "")

                frmMain.LoadHist()

                Me.Close()
            End If
        Catch ex As Exception
            ' Any exception is reported by the main form, and this form stays open.
            frmMain.ErrMsg(ex)
        End Try
    End Sub

    Private Sub chkCategory_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkCategory.ValueChanged
        ' The grid is enabled only while its switch is on, and Save reads the grid only in that
        ' case.
        CatGrid.Enabled = chkCategory.Value
    End Sub

    Private Sub chkDateRange_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkDateRange.ValueChanged
        dtStart.Enabled = chkDateRange.Value
        dtEnd.Enabled = chkDateRange.Value
    End Sub

    Private Sub chkPayType_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkPayType.ValueChanged
        PayGrid.Enabled = chkPayType.Value
    End Sub

    Private Sub chkOptions_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkOptions.ValueChanged
        chkBusiness.Enabled = chkOptions.Value
        chkDeduct.Enabled = chkOptions.Value
        ' The And/Or switch is usable only when Options is on and both boxes are checked.
        sbAndOr.Enabled = (chkBusiness.Checked And chkDeduct.Checked) And chkOptions.Value
    End Sub

    Private Sub cmdClose_Click(sender As System.Object, e As System.EventArgs) Handles cmdClose.Click
        ' If no filter has been committed, the main switch is turned off; the globals are not
        ' touched.
        If gsFilter.Trim = "" Then frmMain.chkFilter.Value = False
        Me.Close()
    End Sub

    Private Sub chkClear_Click(sender As System.Object, e As System.EventArgs) Handles chkClear.Click
        ' Resets gsFilter and the controls but not the other globals, and does not reload the
        ' history. A later Save with everything off commits an empty filter.
        gsFilter = ""

        chkDateRange.Value = False
        chkOptions.Value = False
        chkCategory.Value = False
        chkPayType.Value = False
        chkPositives.Value = False

        chkPositives.Value = False
        chkDeposits.Checked = False

        chkNote.Value = False
        txtKeyWord.Text = ""

        chkDateRange_CheckedChanged(Nothing, Nothing)
        chkOptions_CheckedChanged(Nothing, Nothing)
        chkCategory_CheckedChanged(Nothing, Nothing)
        chkPayType_CheckedChanged(Nothing, Nothing)

        dtStart.Value = Nothing
        dtEnd.Value = Nothing

        chkBusiness.Checked = False
        chkDeduct.Checked = False

    End Sub

    Private Sub chkNote_ValueChanged(sender As System.Object, e As System.EventArgs) Handles chkNote.ValueChanged
        txtKeyWord.Enabled = chkNote.Value
        ' Focus moves to the keyword box so the user can type at once.
        If chkNote.Value Then txtKeyWord.Focus()
    End Sub

    Private Sub chkPositives_ValueChanged(sender As System.Object, e As System.EventArgs) Handles chkPositives.ValueChanged
        chkDeposits.Enabled = chkPositives.Value
        ' Turning Positives on also checks Deposits, and turning it off clears it.
        chkDeposits.Checked = chkPositives.Value
    End Sub

    ''' <summary>
    ''' Sets the main form's base theme colour on ButtonX controls placed on the form or one level
    ''' inside a PanelEx, and on SwitchButton controls inside those panels. Controls nested deeper
    ''' are not visited.
    ''' </summary>
    Public Sub SetBtnColor()
        Dim btn As DevComponents.DotNetBar.ButtonX
        Dim co As System.Windows.Forms.Control
        Dim cb As DevComponents.DotNetBar.Controls.SwitchButton

        For Each co In Me.Controls
            If TypeOf co Is DevComponents.DotNetBar.ButtonX Then
                btn = CType(co, DevComponents.DotNetBar.ButtonX)
                btn.SymbolColor = frmMain.StyleManager1.MetroColorParameters.BaseColor
            ElseIf TypeOf co Is DevComponents.DotNetBar.PanelEx Then
                For Each cp As System.Windows.Forms.Control In co.Controls
                    If TypeOf cp Is DevComponents.DotNetBar.ButtonX Then
                        btn = CType(cp, DevComponents.DotNetBar.ButtonX)
                        btn.SymbolColor = frmMain.StyleManager1.MetroColorParameters.BaseColor
                    ElseIf TypeOf cp Is DevComponents.DotNetBar.Controls.SwitchButton Then
                        cb = CType(cp, DevComponents.DotNetBar.Controls.SwitchButton)
                        cb.OffBackColor = frmMain.StyleManager1.MetroColorParameters.BaseColor
                    End If
                Next
            End If
        Next co
    End Sub

    Private Sub chkDeduct_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkDeduct.CheckedChanged
        ' Keeps the And/Or switch in step with the two boxes. Unlike chkOptions_CheckedChanged, it
        ' does not check whether Options is on.
        Me.sbAndOr.Enabled = chkBusiness.Checked And chkDeduct.Checked
    End Sub

    Private Sub chkBusiness_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkBusiness.CheckedChanged
        ' Same rule as chkDeduct_CheckedChanged, applied when the Business box changes.
        Me.sbAndOr.Enabled = chkBusiness.Checked And chkDeduct.Checked
    End Sub

End Class
