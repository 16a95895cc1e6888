' Builds the report queries and handles the buttons for the expense tracker's main form.
' LoadDetail turns the date range, checkboxes and radio buttons into one SQL query and puts the
' result in the shared view dvR. The PDF button fills dvR through LoadSummary or LoadDetail, then
' passes it and the same settings to a PDFReport. Other handlers open dialogs, reload the history
' grid, restore the database file, show a running total and apply the theme colour to buttons
' across several forms.
Imports System.Data.SQLite
Partial Public Class frmMain
    Inherits DevComponents.DotNetBar.Metro.MetroForm

#Region "Functions"
    ''' <summary>
    ''' Leaves the matching expense rows, joined to their category and payment type, in dvR. The
    ''' text filter is built first in sql, and the full SELECT in s. When the dates are invalid, no
    ''' query runs and dvR keeps its previous contents.
    ''' </summary>
    Private Sub LoadDetail()
        Dim ok As Boolean
        Dim da As SQLiteDataAdapter
        Dim ds As DataSet
        Dim sql As String
        Dim s, where As String
        s = ""
        ds = New DataSet
        sql = ""
        ok = True
        where = ""
        ' Both bounds use a zero-padded year/month/day format, so comparing them as text follows
        ' date order. Equal start and end dates are allowed and select a single day.
        If dtStart.Value <= dtEnd.Value Then
            sql = sql + "WHERE (DatePaid >= '" & Format(dtStart.Value, "yyyy/MM/dd") & "' AND DatePaid <= '" & Format(dtEnd.Value, "yyyy/MM/dd") & "')"
        Else
            ErrorMsg("Invalid date(s)")
            ok = False
        End If
        ' Once the dates pass, the date clause always begins sql, so the other clauses here are
        ' joined with AND.
        If ok Then
            ' With both boxes checked, sbAndOr chooses how they combine. For example, with sbAndOr
            ' on, sql ends in " AND (Business=1 AND TaxDed=1)"; with it off, only one of the two
            ' flags needs to be set.
            If chkBusiness.Checked And chkDeduct.Checked Then
                If sbAndOr.Value = True Then
                    where = "(Business=1 AND TaxDed=1)"
                Else
                    where = "(Business=1 OR TaxDed=1)"
                End If
                If sql.Length > 0 Then
                    sql = sql + " AND " + where
                Else
                    sql = " WHERE " + where
                End If
            Else
                If chkBusiness.Checked Then
                    If sql.Length > 0 Then
                        sql = sql + vbCrLf + "AND Business=1"
                    Else
                        sql = vbCrLf + "WHERE  Business=1"
                    End If
                    ' gbBusiness and gbTaxDed are set only when a single box drives the filter,
                    ' not when both are checked together.
                    gbBusiness = True
                End If
                If chkDeduct.Checked Then
                    If sql.Length > 0 Then
                        sql = sql + vbCrLf + "AND TaxDed=1"
                    Else
                        sql = sql + vbCrLf + "WHERE TaxDed=1"
                    End If
                    gbTaxDed = True
                End If
            End If
            ' radExclude keeps only negative amounts, and radDeposits keeps only positive ones. A
            ' zero amount passes neither filter.
            If radExclude.Checked Then
                sql = sql + vbCrLf + "AND Amount < 0"
            End If
            If radDeposits.Checked Then
                sql = sql + " AND exp.Amount > 0"
            End If
        End If
        If ok Then
            s = "SELECT exp.ExpenseUID," + vbCrLf +
                "exp.DatePaid," + vbCrLf +
                "cat.Category," + vbCrLf +
                "pay.Description," + vbCrLf +
                "exp.Amount," + vbCrLf +
                "exp.Business," + vbCrLf +
                "exp.TaxDed," + vbCrLf +
                "exp.Note" + vbCrLf +
                "FROM Expenses exp" + vbCrLf +
                "LEFT OUTER JOIN Categories cat on cat.CatUID=exp.CatUID " + vbCrLf +
                " LEFT OUTER JOIN PaymentTypes pay on pay.TypeUID=exp.PayUID" + vbCrLf
            s = s + sql
            ' radCat groups rows by category; otherwise they are grouped by payment type
            ' description. Within each group, rows are sorted by date.
            s = s + vbCrLf & "ORDER BY " & IIf(radCat.Checked, "Category", "Description") & ", DatePaid"
            da = New SQLiteDataAdapter(s, cnl)
            da.Fill(ds, "Recent")
            dvR = ds.Tables(0).DefaultView
            ' An empty result still replaces dvR with an empty view, so callers check dvR.Count
            ' before they use it.
            If dvR.Count < 1 Then
                InfoBox("No records found that match report parameters!")
            End If
        End If

    End Sub

#End Region

#Region "OtherStuff"

    ''' <summary>
    ''' Rebuilds the summary data in dvR.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs)
        LoadSummary()

    End Sub

#End Region

#Region "BelowTheLine"

    Private Sub cmdRefresh_Click(sender As Object, e As EventArgs) Handles cmdRefresh.Click
        ' Sets the display order and width of grid columns 1 to 6; column 0 is not changed here.
        With DataGrid
            .Columns(1).DisplayIndex = 1
            .Columns(1).Width = 68
            .Columns(2).DisplayIndex = 2
            .Columns(2).Width = 72
            .Columns(3).DisplayIndex = 3
            .Columns(3).Width = 150
            .Columns(4).DisplayIndex = 4
            .Columns(4).Width = 120
            .Columns(5).DisplayIndex = 5
            .Columns(5).Width = 56
            .Columns(6).DisplayIndex = 6
            .Columns(6).Width = 58
        End With
        ' Resets the shared sort string to newest first, then by category and description ignoring
        ' case, before the history is reloaded.
        sSortBy = "ORDER BY DatePaid DESC,Category COLLATE NOCASE ASC, Description COLLATE NOCASE ASC"
        LoadHist()
    End Sub

    Private Sub cmdSort_Click(sender As Object, e As EventArgs) Handles cmdSort.Click
        frmSort.ShowDialog()
    End Sub

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        frmImport.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds a PDF of either the summary or the detail report from dvR, using the current date
    ''' range and filter choices.
    ''' </summary>
    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Dim Pdf As New PDFReport

        ' The same date check is made before either loader runs, so no report is built from a
        ' reversed range.
        If dtStart.Value > dtEnd.Value Then
            ErrorMsg("Invalid date range selected!")
            Exit Sub
        Else
            If radSummary.Checked Then
                LoadSummary()
                ' No PDF is made when the loader returns no rows.
                If dvR.Count > 0 Then
                    With Pdf
                        .Data = dvR
                        .ReportName = "Summary - " & IIf(radCat.Checked, "Category", "Payment Type")
                        .StartDate = dtStart.Text
                        .EndDate = dtEnd.Text
                        .IsBusiness = IIf(chkBusiness.Checked, "Yes", "No")
                        .IsTaxDed = IIf(chkDeduct.Checked, "Yes", "No")
                        .Detail = False
                        ' Credits is "Yes" only when radInclude is chosen, so it says whether the
                        ' report covers credits.
                        .Credits = IIf(radInclude.Checked, "Yes", "No")
                        .CreateReport()
                    End With
                End If
            Else
                LoadDetail()
                If dvR.Count > 0 Then
                    With Pdf
                        .Data = dvR
                        .ReportName = "Detail Report"
                        .StartDate = dtStart.Text
                        .EndDate = dtEnd.Text
                        .Detail = True
                        ' Only the detail report is told the grouping, which matches the ORDER BY
                        ' that LoadDetail uses.
                        .OrderByCat = radCat.Checked
                        .IsBusiness = IIf(chkBusiness.Checked, "Yes", "No")
                        .IsTaxDed = IIf(chkDeduct.Checked, "Yes", "No")
                        .Credits = IIf(radInclude.Checked, "Yes", "No")
                        .CreateReport()
                    End With
                End If
            End If
        End If
    End Sub

    Private Sub cmdFilter_Click(sender As Object, e As EventArgs) Handles cmdFilter.Click
        frmFilter.ShowDialog()
    End Sub

    ''' <summary>
    ''' When the switch is on, the panel shows CalcTotal as currency; when it is off, the panel is
    ''' cleared.
    ''' </summary>
    Private Sub chkSum_CheckedChanged(sender As Object, e As EventArgs) Handles chkSum.ValueChanged
        If chkSum.Value = True Then
            PanelTotal.Text = FormatCurrency(CalcTotal())
        Else
            PanelTotal.Text = ""

        End If
    End Sub

    Private Sub LabelX4_Click(sender As Object, e As EventArgs) Handles LabelX4.Click
        System.Diagnostics.Process.Start("www.vendor.example")

    End Sub

    ''' <summary>
    ''' Replaces the live database file with the chosen backup, once the user has confirmed.
    ''' </summary>
    Private Sub txtRestore_ButtonCustom2Click(sender As Object, e As EventArgs) Handles txtRestore.ButtonCustom2Click
        Dim bRestored As Boolean = False
        If txtRestore.Text.Trim = "" Then
            ErrorMsg("No backup file selected!")
            Exit Sub
        Else
            If YesNo("This will restore your database from the selected" + vbCrLf +
                     "backup file - ALL EXISTING DATA WILL BE LOST!" + vbCrLf + "Continue?", False) Then
            Else
                Exit Sub
            End If
        End If
        ' The connection is closed, SQLite's connection pools are cleared and finalizers are run
        ' so that no open handle holds the database file during the copy.
        cnl.Close()
        SQLiteConnection.ClearAllPools()
        GC.Collect()
        GC.WaitForPendingFinalizers()
        ' The copy overwrites the database only once the backup has been read; a missing backup or
        ' a locked database leaves it as it was.
        Try
            System.IO.File.Copy(txtRestore.Text, gsAppData + "\ezTracker.db3", True)
            bRestored = True
        Catch ex As Exception
            ErrorMsg(ex.Message)
        End Try

        ' The connection is reopened and the history reloaded whether or not the copy worked, so
        ' the form is usable after a failure.
        cnl.ConnectionString = "Data Source=" + gsAppData + "\ezTracker.db3;"
        cnl.Open()
        If bRestored Then InfoBox("Database restored from backup.")
        LoadHist()
    End Sub

    Private Sub txtRestore_ButtonCustomClick(sender As Object, e As EventArgs) Handles txtRestore.ButtonCustomClick
        Dim open As New OpenFileDialog
        With open
            ' A cancelled dialog leaves txtRestore as it was.
            .FileName = "ezTracker.bak"
            If .ShowDialog() <> DialogResult.OK Then Exit Sub
        End With
        txtRestore.Text = open.FileName
    End Sub

    ''' <summary>
    ''' Gives the theme's base colour to the buttons and toggles on the main form and on the other
    ''' forms.
    ''' </summary>
    Private Sub SetBtnColors()
        Dim obj As Control
        Dim btn As DevComponents.DotNetBar.ButtonX

        Try
            ' Only controls directly inside each panel are checked. A ButtonX nested inside a
            ' child container is not recoloured.
            For Each obj In PanelExp.Controls
                If TypeOf obj Is DevComponents.DotNetBar.ButtonX Then
                    btn = DirectCast(obj, DevComponents.DotNetBar.ButtonX)
                    btn.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
                End If
            Next
            For Each obj In PanelReports.Controls
                If TypeOf obj Is DevComponents.DotNetBar.ButtonX Then
                    btn = DirectCast(obj, DevComponents.DotNetBar.ButtonX)
                    btn.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
                End If
            Next
            For Each obj In PanelCat.Controls
                If TypeOf obj Is DevComponents.DotNetBar.ButtonX Then
                    btn = DirectCast(obj, DevComponents.DotNetBar.ButtonX)
                    btn.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
                End If
            Next
            For Each obj In PanelPay.Controls
                If TypeOf obj Is DevComponents.DotNetBar.ButtonX Then
                    btn = DirectCast(obj, DevComponents.DotNetBar.ButtonX)
                    btn.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
                End If
            Next
            txtBackup.ButtonCustom.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
            txtBackup.ButtonCustom2.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
            txtRestore.ButtonCustom.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
            txtRestore.ButtonCustom2.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
            chkFilter.OffBackColor = StyleManager1.MetroColorParameters.BaseColor
            tabExp.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
            tabReports.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
            tabUtils.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
            tabHelp.SymbolColor = StyleManager1.MetroColorParameters.BaseColor
            chkSum.OffBackColor = StyleManager1.MetroColorParameters.BaseColor
            frmFilter.SetBtnColor()

            frmImport.SetBtnColor()
            frmImportDates.SetBtnColor()
            frmKeyWords.SetBtnColor()
            frmPayment.SetBtnColor()
            frmSort.SetBtnColor()
        Catch
        End Try


    End Sub

#End Region

#Region "Checkboxes"

    Private Sub chkBusiness_CheckedChanged(sender As Object, e As EventArgs) Handles chkBusiness.CheckedChanged, chkDeduct.CheckedChanged

        ' The AND/OR switch matters only when both filters are active, which matches the branch in
        ' LoadDetail that reads sbAndOr.
        sbAndOr.Enabled = chkBusiness.Checked And chkDeduct.Checked

    End Sub

#End Region
End Class
