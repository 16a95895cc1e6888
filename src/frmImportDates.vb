' Lets the user undo an import by deleting every Expenses row that carries a chosen Imported
' value. On load, the combo box is bound to the distinct Imported values read through the shared
' connection cnl. The rollback button reads the combo's text, asks for confirmation, deletes the
' matching rows and has frmMain reload its history.
Imports System.Data.SQLite

Public Class frmImportDates

    Private Sub frmImportDates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sql As String
        Dim da As SQLiteDataAdapter
        Dim ds As New DataSet
        Dim dv As DataView

        ' Descending order makes the greatest Imported value the first entry, which the combo
        ' shows by default.
        sql = "SELECT DISTINCT Imported FROM Expenses ORDER BY Imported DESC"

        da = New SQLiteDataAdapter(sql, cnl)
        da.Fill(ds, "Dates")
        dv = ds.Tables(0).DefaultView

        With cboDates
            .DisplayMember = "Imported"
        End With
        cboDates.DataSource = dv
    End Sub

    Private Sub btnRollBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRollBack.Click
        Dim sImport As String = ""
        Dim sql As String
        Dim cmd As New SQLiteCommand
        With cmd
            .Connection = cnl
            .CommandType = CommandType.Text
        End With

        ' The combo's text, whether picked or typed, is the key; a blank or whitespace-only entry
        ' falls through to the error branch.
        sImport = cboDates.Text
        If sImport.Trim <> "" Then
            If String.IsNullOrEmpty(sImport) Then
                frmMain.ErrorMsg("No imported records found!")
                Exit Sub
            Else
                If frmMain.YesNo("Delete records imported on " & sImport & "?", False) Then
                    ' Removes every row with that exact Imported value, bound as a parameter.
                    sql = "DELETE FROM Expenses WHERE Imported=@Imported"
                    With cmd
                        .CommandText = sql
                        .Parameters.AddWithValue("@Imported", sImport)
                        .ExecuteNonQuery()
                    End With
                    frmMain.LoadHist()
                Else
                    Exit Sub
                End If
                frmMain.InfoBox("Finished")
            End If
        Else
            frmMain.ErrorMsg("No date selected!")
        End If
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Close()
    End Sub

    Public Sub SetBtnColor()
        Dim btnc As DevComponents.DotNetBar.ButtonX
        ' Only the form's direct child controls are checked, not buttons inside containers.
        For Each ctrl As Control In Me.Controls
            If TypeOf (ctrl) Is DevComponents.DotNetBar.ButtonX Then
                btnc = ctrl
                btnc.SymbolColor = frmMain.StyleManager1.MetroColorParameters.BaseColor
            End If
        Next
    End Sub
End Class
