''' <summary>
''' Lets the user choose the order and direction of three sort keys and applies them to frmMain's
''' history. The list box order sets key priority, and the up and down buttons swap the selected
''' entry with its neighbour. The apply button turns the list labels into an ORDER BY clause, stores
''' it in frmMain.sSortBy and then calls frmMain.LoadHist, which reads it.
''' </summary>
Public Class frmSort

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Dim sCriteria As String
        sCriteria = "ORDER BY "
        ' Needs at least three list items. Example: Category, Date, Payment Type with only
        ' radDateA and radPayA checked gives "ORDER BY Category COLLATE NOCASE DESC,DatePaid
        ' ASC,Description COLLATE NOCASE ASC".
        sCriteria = sCriteria & ListBox1.Items.Item(0).ToString & ","
        sCriteria = sCriteria & ListBox1.Items.Item(1).ToString & ","
        sCriteria = sCriteria & ListBox1.Items.Item(2).ToString
        sCriteria = sCriteria.Replace("Date", CStr(IIf(radDateA.Checked, "DatePaid ASC", "DatePaid DESC")))
        sCriteria = sCriteria.Replace("Category", CStr(IIf(radCatA.Checked, "Category COLLATE NOCASE ASC", "Category COLLATE NOCASE DESC")))
        sCriteria = sCriteria.Replace("Payment Type", CStr(IIf(radPayA.Checked, "Description COLLATE NOCASE ASC", "Description COLLATE NOCASE DESC")))
        frmMain.sSortBy = sCriteria
        frmMain.LoadHist()
    End Sub

    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click
        If ListBox1.SelectedIndex > 0 Then
            Dim newIndex As Integer = ListBox1.SelectedIndex - 1

            ' Insert into new position
            ListBox1.Items.Insert(newIndex, ListBox1.SelectedItem)

            ' Remove From old position
            ListBox1.Items.RemoveAt(newIndex + 2)

            ' Make the moved item selected
            ListBox1.SelectedIndex = newIndex
        End If
    End Sub

    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        If ListBox1.SelectedIndex >= 0 AndAlso ListBox1.SelectedIndex < ListBox1.Items.Count - 1 Then
            Dim newIndex As Integer = ListBox1.SelectedIndex + 2

            ' Insert into new position
            ListBox1.Items.Insert(newIndex, ListBox1.SelectedItem)

            ' Remove From old location
            ListBox1.Items.RemoveAt(newIndex - 2)

            ' Make the moved item selected
            ListBox1.SelectedIndex = newIndex - 1
        End If
    End Sub

    Public Sub SetBtnColor()
        Dim objBtn As DevComponents.DotNetBar.ButtonX
        Dim ctl As Control

        ' Only controls placed directly on the form are visited, not those inside containers.
        For Each ctl In Me.Controls
            If TypeOf ctl Is DevComponents.DotNetBar.ButtonX Then
                objBtn = ctl
                objBtn.SymbolColor = frmMain.StyleManager1.MetroColorParameters.BaseColor
            End If
        Next
    End Sub

End Class
