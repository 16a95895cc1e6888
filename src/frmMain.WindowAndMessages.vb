' Saves and restores the main window's position, size, theme and filter settings through the
' Config table of the SQLite connection cnl, and provides the form's modal message helpers. On
' load, the predefined Metro themes are listed, the grids are styled, and LoadUM fills the
' expense, category and payment grids. LoadHist builds the expense query from the shared gsFilter
' and sSortBy strings and binds the resulting view dvE, which SetDates and CalcTotal then read. On
' closing, the same shared globals are written back in one UPDATE, after which temp files starting
' with ezT are removed. The backup text box copies the database file to a path chosen through a
' save dialog.
Imports System.IO
Imports System.Data.SQLite

Imports DevComponents.AdvTree
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Metro
Imports DevComponents.DotNetBar.Metro.ColorTables

Partial Public Class frmMain
  Inherits DevComponents.DotNetBar.Metro.MetroForm

  Private Sub frmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    'save our current window state, theme, default cat/type in the db so we can 
    'reset on reload
    Dim cm As New SQLiteCommand

    Dim iTop As Integer = Me.Top
    Dim iLeft As Integer = Me.Left
    Dim iWidth As Integer = Me.Width
    Dim iHeight As Integer = Me.Height
    Dim sSQL As String = ""
    Dim iState As Integer

    ' A window edge above or left of the screen origin is clamped to 8, and the size shrinks by
    ' the same 8, so the form reopens on screen; Top -4 and Height 600 are saved as Top 8 and
    ' Height 592.
    If iTop < 1 Then iTop = 8 : iHeight = iHeight - 8
    If iLeft < 1 Then iLeft = 8 : iWidth = iWidth - 8
    ' Only Maximized or Normal is stored, so a form minimized at close is saved as Normal.
    If Me.WindowState = FormWindowState.Maximized Then
      iState = FormWindowState.Maximized
    Else
      iState = FormWindowState.Normal
    End If

    ' With the filter switch off, every filter global is reset, so the next load starts with no
    ' filter.
    If chkFilter.Value = False Then
      gsFilter = "" : gsStartDate = "" : gsEndDate = ""
      gsKeyWord = "" : gbBusiness = False : gbTaxDed = False
      gbPositives = False : giCatUID = 0 : giPayUID = 0
    End If

    ' The date range is cleared whenever it is not in use, even when the filter switch is on.
    If gbDateRange = False Then gsStartDate = "" : gsEndDate = ""

    ' The switches are written as 1/0 for SQLite.
    sSQL = "UPDATE Config SET WindowState=" & iState & ", Top=" & iTop _
      & ", Left=" & iLeft & ", Width=" & iWidth & ", Height=" & iHeight _
      & ", Theme='" & gsAppTheme & "',DefaultCatUID=" & glCatUID.ToString & "," & vbCrLf _
      & "DefaultTypeUID=" & glPayUID.ToString & "," & vbCrLf _
      & "Filter=""" & Replace(gsFilter, """", """""") & """,StartDate='" & gsStartDate & "',EndDate='" & gsEndDate & "'," & vbCrLf _
      & "Business=" & IIf(gbBusiness, 1, 0) & "," & vbCrLf _
      & "TaxDed=" & IIf(gbTaxDed, 1, 0) & "," & vbCrLf _
      & "SearchFor='" & Replace(gsKeyWord, "'", "''") & "'," & vbCrLf _
      & "Deposits=" & IIf(gbPositives, 1, 0) & "," & vbCrLf _
      & "CatUID=" & giCatUID.ToString & "," & vbCrLf _
      & "PayUID=" & giPayUID.ToString

    ' If the UPDATE throws, the empty Catch swallows it, so the temp-file cleanup and Dispose are
    ' skipped and the form still closes.
    Try
      With cm
        .Connection = cnl
        .CommandType = CommandType.Text
        .CommandText = sSQL
        .ExecuteNonQuery()
      End With

      CleanUpTmpFiles()

      cm.Dispose()

    Catch ex As Exception
    End Try

  End Sub

  ''' <summary>
  ''' Matches files in the user's temp folder whose names start with ezT. Because the Try wraps the
  ''' whole loop, the first failed delete stops it and leaves any later files in place.
  ''' </summary>
  Private Sub CleanUpTmpFiles()
    'delete any leftover emails, reports, etc.
    Dim tmpFile As FileInfo()
    Dim tmpDir As DirectoryInfo
    Dim iCnt As Integer
    Dim sTmp As String
    sTmp = System.IO.Path.GetTempPath()
    tmpDir = New DirectoryInfo(sTmp)
    tmpFile = tmpDir.GetFiles("ezT*.*")

    Try
      For iCnt = 0 To tmpFile.Length - 1
        File.Delete(tmpFile(iCnt).FullName)
      Next
    Catch
    End Try
  End Sub

  Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Dim themes As MetroColorGeneratorParameters() = MetroColorGeneratorParameters.GetAllPredefinedThemes()
    Dim expTheme As String = gsAppTheme
    Dim item As ButtonItem, theme As MetroColorGeneratorParameters

    TC.SelectedTab = tabExp '(set our start tab)

    Try
      ' Each theme gets a ButtonItem wired to ChangeMetroThemeExecuted, but only its name is added
      ' to the combo.
      For Each theme In themes
        item = New ButtonItem(theme.ThemeName, theme.ThemeName)
        item.CommandParameter = theme
        AddHandler item.Click, AddressOf ChangeMetroThemeExecuted
        cboThemes.Items.Add(theme.ThemeName)
      Next theme
      ' Selecting the saved theme fires cboThemes_SelectedIndexChanged, which applies it;
      ' FindString returns -1 when nothing matches, and the handler ignores -1.
      cboThemes.SelectedIndex = cboThemes.FindString(expTheme)
    Catch ex As Exception
    End Try

    SetDataGridStyle(DataGrid, True)
    SetDataGridStyle(CatGrid, True)
    SetDataGridStyle(PayGrid, True)
    SetCboLook(CatGrid)
    SetCboLook(PayGrid)

    SetExpCols()

    ' bLoad stays True while LoadUM and the first column layout run, and is reset only after both
    ' finish.
    bLoad = True

    ' A saved non-blank filter turns the switch on before LoadUM, so LoadHist appends gsFilter to
    ' its query.
    If gsFilter.Trim <> "" Then chkFilter.Value = True
    LoadUM()

    ' Called directly, with no sender or args, to size the expense columns for the restored
    ' window.
    frmMain_SizeChanged(Nothing, Nothing)
    DataGrid.MultiSelect = True
    bLoad = False
  End Sub

  ''' <summary>
  ''' Takes the dates of the first and last rows of dvE, whatever the sort order, then swaps them if
  ''' needed so start is not after end. With an empty view, Item(0) throws, and the Try in LoadHist
  ''' absorbs it.
  ''' </summary>
  Private Sub SetDates()
    dtEnd.Value = dvE.Item(0)("DatePaid")
    dtStart.Value = dvE.Item(dvE.Count - 1)("DatePaid")
    'swap dates so start is start.
    If dtEnd.Value < dtStart.Value Then
      Dim dTmp As Date = dtEnd.Value
      dtEnd.Value = dtStart.Value
      dtStart.Value = dTmp
    End If
    gsStartDate = dtStart.Value.ToString
    gsEndDate = dtEnd.Value.ToString
  End Sub

  ''' <summary>
  ''' The sender must implement ICommandSource and carry a MetroColorGeneratorParameters in
  ''' CommandParameter, as set up in frmMain_Load. Only ButtonX controls one level inside PanelEx
  ''' controls placed directly on the form get Bar1's back color as their symbol color.
  ''' </summary>
  Private Sub ChangeMetroThemeExecuted(ByVal sender As Object, ByVal e As EventArgs)
    Dim btn As ICommandSource = CType(sender, ICommandSource)
    Dim theme As MetroColorGeneratorParameters = CType(btn.CommandParameter, MetroColorGeneratorParameters)
    Dim ctl As Control

    Try
      StyleManager.MetroColorGeneratorParameters = theme
      gsAppTheme = theme.ThemeName
      For Each ctl In Me.Controls
        If TypeOf (ctl) Is PanelEx Then
          For Each c As Control In ctl.Controls
            If TypeOf (c) Is ButtonX Then
              Dim b As ButtonX = DirectCast(c, ButtonX)
              b.SymbolColor = Bar1.BackColor
            End If
          Next
        End If
      Next
    Catch ex As Exception
    End Try
  End Sub

  Private Sub TC_SelectedTabChanged(ByVal sender As Object, ByVal e As SuperTabStripSelectedTabChangedEventArgs) Handles TC.SelectedTabChanged
    Select Case TC.SelectedTabIndex
      Case 1
        ' The and/or switch is enabled only when both Business and Deduct are checked.
        sbAndOr.Enabled = (chkBusiness.Checked And chkDeduct.Checked)
      Case 3
        ' The manual is looked up in the program's startup folder and shown in the embedded
        ' browser.
        If File.Exists(Application.StartupPath & "\" & "UsersManual.PDF") Then
          WBHelp.Navigate(Application.StartupPath & "\" & "UsersManual.PDF")
        Else
          ErrorMsg("File Missing:  UserManual.pdf" & vbCrLf _
                 & "Please re-install ezFiler")
        End If
    End Select
  End Sub

  ''' <summary>
  ''' Copies the database to the path in txtBackup. If the user declines the overwrite prompt,
  ''' nothing is copied. The existing target is deleted first because File.Copy without an overwrite
  ''' flag throws when the destination exists.
  ''' </summary>
  Private Sub txtBackup_ButtonCustom2Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBackup.ButtonCustom2Click
    Dim bProceed As Boolean = True
    Dim sBackupFile As String
    Dim sDBFile As String = gsAppData & "\" & "ezTracker.db3"

    If txtBackup.Text <> "" Then
      sBackupFile = txtBackup.Text
      If File.Exists(sBackupFile) Then
        bProceed = YesNo("Overwrite existing file?", False)
        If bProceed = True Then File.Delete(sBackupFile)
      End If

      If File.Exists(gsAppData & "\" & "ezTracker.db3") Then sDBFile = gsAppData & "\" & "ezTracker.db3"

      If bProceed = True Then
        Try
          If File.Exists(sDBFile) Then
            File.Copy(sDBFile, sBackupFile)
            Saved()
          Else
            ErrorMsg("Cound not find database file!")
          End If
        Catch ex As Exception
          ErrorMsg(ex.Message)
          ErrorMsg("Error occurred copying database file!")
        End Try
      End If
    Else
      AlertMsg("Please select a drive/device first!")
    End If
  End Sub

  ''' <summary>
  ''' Only records the chosen path; the copy itself runs from the second custom button.
  ''' </summary>
  Private Sub txtBackup_ButtonCustomClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBackup.ButtonCustomClick
    Dim sfd As New SaveFileDialog
    With sfd
      .FileName = "ezTracker.bak"
      If .ShowDialog() <> DialogResult.OK Then Exit Sub
    End With
    txtBackup.Text = sfd.FileName
  End Sub

  Private Sub frmMain_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
    SetExpCols()
  End Sub

  ''' <summary>
  ''' This and the following helpers show modal dialogs centered on this form and return only after
  ''' the dialog closes.
  ''' </summary>
  Public Sub AlertMsg(ByVal sMsg As String)
    Dim al As Alert = New Alert
    With al
      .lblMsg.Text = sMsg
      .StartPosition = FormStartPosition.CenterParent
      .ShowDialog()
    End With
  End Sub

  Public Sub Deleted()
    Dim msg As FlashMsg = New FlashMsg
    msg.StartPosition = FormStartPosition.CenterParent
    msg.sMsg = "Deleted!"
    msg.ShowDialog()
  End Sub

  Public Sub Flash(ByVal sMsg As String, _
                      Optional ByVal bErr As Boolean = False, _
                      Optional ByVal bCaution As Boolean = False, _
                      Optional ByVal iDelay As Integer = 800)
    Dim msg As FlashMsg = New FlashMsg
    msg.StartPosition = FormStartPosition.CenterParent
    msg.sMsg = sMsg
    msg.bErr = bErr
    msg.bCaution = bCaution
    msg.iDelay = iDelay
    msg.ShowDialog()
  End Sub

  Public Sub ErrMsg(ByVal ex As Exception)
    Dim mbox As ErrorBox = New ErrorBox
    With mbox
      .lblMsg.Text = ex.Message
      .StartPosition = FormStartPosition.CenterParent
      .ShowDialog()
    End With
  End Sub

  Public Sub ErrorMsg(ByVal sMsg As String)
    Dim mbox As ErrorBox = New ErrorBox
    With mbox
      .lblMsg.Text = sMsg
      .StartPosition = FormStartPosition.CenterParent
      .ShowDialog()
    End With
  End Sub

  Public Sub InfoBox(ByVal sMsg As String)
    Dim al As Alert = New Alert
    al.lblMsg.Text = sMsg
    al.StartPosition = FormStartPosition.CenterParent
    al.ShowDialog()
  End Sub

  ''' <summary>
  ''' Returns the Question form's bYes value once the dialog has closed.
  ''' </summary>
  Public Function YesNo(ByVal sPrompt As String, ByVal bCaution As Boolean) As Boolean
    Dim q As Question
    q = New Question
    q.lblMsg.Text = sPrompt
    q.StartPosition = FormStartPosition.CenterParent
    q.bCaution = bCaution
    q.ShowDialog()
    Return q.bYes
  End Function

  Private Sub cboThemes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboThemes.SelectedIndexChanged
    Dim themes As MetroColorGeneratorParameters() = MetroColorGeneratorParameters.GetAllPredefinedThemes()

    ' The theme is found by comparing names with the predefined list, so an item not in that list
    ' changes no style.
    If cboThemes.SelectedIndex <> -1 Then
      Dim themeName As String = cboThemes.SelectedItem.ToString()
      For Each theme In themes
        If theme.ThemeName = themeName Then
          StyleManager.MetroColorGeneratorParameters = theme
          gsAppTheme = themeName
          Exit For
        End If
      Next

      ' Grid backgrounds are set to their cell back colors so empty grid areas follow the new
      ' theme; the filter form's PayGrid is updated as well.
      PayGrid.BackgroundColor = PayGrid.DefaultCellStyle.BackColor
      CatGrid.BackgroundColor = CatGrid.DefaultCellStyle.BackColor
      frmFilter.PayGrid.BackgroundColor = PayGrid.BackgroundColor
      DataGrid.BackgroundColor = DataGrid.DefaultCellStyle.BackColor

      SetBtnColors()

    End If
  End Sub

  Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
    cboThemes.DroppedDown = True
  End Sub

  Private Sub LoadUM()
    LoadHist()
    LoadCatDataGrid()
    LoadPayDataGrid()
  End Sub

  ''' <summary>
  ''' The LEFT OUTER JOINs keep expenses that have no matching category or payment type, showing
  ''' null names for them. gsFilter is inserted after the joins and before sSortBy, so it must be
  ''' SQL that is valid in that position.
  ''' </summary>
  Public Sub LoadHist()
    Dim ds As New DataSet
    Dim da As SQLiteDataAdapter
    Dim sSQL As String

    sSQL = "SELECT exp.ExpenseUID," & vbCrLf _
      & "exp.DatePaid," & vbCrLf _
      & "cat.Category," & vbCrLf _
      & "pay.Description," & vbCrLf _
      & "exp.Amount," & vbCrLf _
      & "exp.Business," & vbCrLf _
      & "exp.TaxDed," & vbCrLf _
      & "exp.Note" & vbCrLf _
      & "FROM Expenses exp" & vbCrLf _
      & "LEFT OUTER JOIN Categories cat on cat.CatUID=exp.CatUID " & vbCrLf _
      & "LEFT OUTER JOIN PaymentTypes pay on pay.TypeUID=exp.PayUID" & vbCrLf
    If chkFilter.Value = True Then sSQL = sSQL & gsFilter & vbCrLf
    sSQL = sSQL & sSortBy

    Try
      Me.Cursor = Cursors.WaitCursor
      da = New SQLiteDataAdapter(sSQL, cnl)
      da.Fill(ds, "Recent")
      ' dvE is shared state: SetDates, CalcTotal and the grid all read this view.
      dvE = ds.Tables(0).DefaultView
      ' With no rows the total label is cleared.
      If dvE.Count > 0 Then
        If chkSum.Value = True Then
          PanelTotal.Text = FormatCurrency(CalcTotal())
        Else
          PanelTotal.Text = ""
        End If
      Else
        PanelTotal.Text = ""
      End If
      PanelRecords.Text = dvE.Count.ToString
      DataGrid.DataSource = dvE
      SetDates()
    Catch ex As Exception
    End Try
    ' Runs even after a failure, because the Catch above swallows every exception.
    Me.Cursor = Cursors.Default
  End Sub

  ''' <summary>
  ''' Sums Amount over the rows of the current view; amounts of -12.50 and 100 give 87.50. CDbl
  ''' throws on a null Amount, and the Try in LoadHist catches it.
  ''' </summary>
  Private Function CalcTotal() As Double
    Dim dTotal As Double = 0
    For i = 0 To dvE.Count - 1
      dTotal = dTotal + CDbl(dvE.Item(i)("Amount"))
    Next
    Return dTotal
  End Function

End Class
