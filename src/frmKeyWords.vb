' Keeps keyword rules in SQLite, each linking a keyword to a category, a payment type and business
' and tax-deductible flags, and edits them through a grid and a set of editors. LoadCats and
' LoadPay fill the two lookup combos, and LoadKeyWords binds the grid to the shared view
' dvKeyWords. A save passes its checks only after both combos have been filled. The bIsNew flag is
' set by New, by load and by a reload that finds no rules, and is cleared by picking a grid row or
' by saving; it decides whether a save inserts or updates. Update and delete read WordUID from
' dvKeyWords at the grid's current row index, so the grid must stay bound to that view.
Imports System.Data.SQLite

Public Class frmKeyWords
    ''' <summary>
    ''' In this view, columns 0 to 5 are WordUID, KeyWord, CatUID, TypeUID, Business and TaxDed, in
    ''' the order the query selects them.
    ''' </summary>
    Public dvKeyWords As DataView
    ''' <summary>
    ''' When True, the next save inserts a new row. When False, it updates the row that is current
    ''' in the grid.
    ''' </summary>
    Private bIsNew As Boolean = False

    Public Sub LoadCats()
        Dim ds As New DataSet
        Dim dv As DataView = Nothing
        Dim sQRY As String = ""
        Dim da As SQLiteDataAdapter

        ' Any failure is swallowed without a message, and the combo keeps what it had before.
        Try
            ' Only rows with IsDeleted=0 are offered, sorted by name.
            sQRY = "SELECT CatUID, Category FROM Categories WHERE IsDeleted=0 ORDER BY Category"
            da = New SQLiteDataAdapter(sQRY, cnl)
            da.Fill(ds, "Cats")
            dv = ds.Tables(0).DefaultView
            With cboCat
                .DisplayMember = "Category"
                .ValueMember = "CatUID"
            End With
            ' After binding, SelectedValue yields CatUID, and that is the value the save stores.
            cboCat.DataSource = dv
            da.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    Public Sub LoadPay()
        Dim ds As New DataSet
        Dim dv As DataView = Nothing
        Dim sQRY As String
        Dim da As SQLiteDataAdapter

        ' As in LoadCats, a failure here is silent.
        Try
            sQRY = "SELECT TypeUID, Description FROM PaymentTypes WHERE IsDeleted=0 ORDER BY Description"
            da = New SQLiteDataAdapter(sQRY, cnl)
            da.Fill(ds, "Pays")
            dv = ds.Tables(0).DefaultView
            With cboPay
                .DisplayMember = "Description"
                .ValueMember = "TypeUID"
            End With
            ' After binding, SelectedValue yields TypeUID for the save.
            cboPay.DataSource = dv
            da.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    Public Sub LoadKeyWords()
        Dim ds As New DataSet
        Dim da As SQLiteDataAdapter
        Dim sQRY As String = ""

        ' The LEFT OUTER JOINs keep a rule even when its category or payment type row is missing;
        ' the name comes back null. The joined names come after the six key columns, so the
        ' positional indexes used elsewhere still hold. COLLATE NOCASE sorts keywords without
        ' regard to case.
        sQRY = "SELECT " & vbCrLf & _
               "kw.WordUID," & vbCrLf & _
               "kw.KeyWord, " & vbCrLf & _
               "kw.CatUID, " & vbCrLf & _
               "kw.TypeUID, " & vbCrLf & _
               "kw.Business, " & vbCrLf & _
               "kw.TaxDed, " & vbCrLf & _
               "cat.Category, " & vbCrLf & _
               "pay.Description " & vbCrLf & _
               "FROM KeyWords kw" & vbCrLf & _
               "LEFT OUTER JOIN Categories cat on cat.CatUID=kw.CatUID" & vbCrLf & _
               "LEFT OUTER JOIN PaymentTypes pay on pay.TypeUID=kw.TypeUID" & vbCrLf & _
               "ORDER BY KeyWord COLLATE NOCASE"

        Try
            da = New SQLiteDataAdapter(sQRY, cnl)
            da.Fill(ds, "KeyWords")
            dvKeyWords = ds.Tables(0).DefaultView
            DataGrid.DataSource = dvKeyWords
            da.Dispose()

            ' With no rules, the form starts in new-rule mode with cleared editors, just as
            ' pressing New would.
            If dvKeyWords.Count = 0 Then
                bIsNew = True
                cmdAddCat_Click(Nothing, Nothing)
            End If

        Catch ex As Exception

        End Try

    End Sub
    Private Sub DataGrid_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid.CurrentCellChanged
        Try
            ' A rule chosen in the grid is edited, so the next save updates it.
            bIsNew = False
            ' The grid is bound to dvKeyWords, so a grid row index addresses the same row in dvKeyWords.
            cboCat.SelectedValue = dvKeyWords(DataGrid.CurrentRow.Index)(2)
            cboPay.SelectedValue = dvKeyWords(DataGrid.CurrentRow.Index)(3)
            txtKeyWord.Text = dvKeyWords(DataGrid.CurrentRow.Index)(1)
            ' Business and TaxDed are stored as 1 or 0 and convert to the check boxes' Boolean. A
            ' null value raises here, the catch swallows it, and the editors after this line keep
            ' their old values.
            chkBusiness.Checked = dvKeyWords(DataGrid.CurrentRow.Index)(4)
            chkTaxDed.Checked = dvKeyWords(DataGrid.CurrentRow.Index)(5)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub cmdSaveCat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveCat.Click
        Dim success As Boolean
        Dim cmd As New SQLiteCommand

        success = True
        ' The checks run in order and stop at the first failure, so only one message is shown.
        If cboCat.SelectedIndex < 0 Then
            success = False
            frmMain.ErrorMsg("No category selected!")
        End If
        If success Then
            If cboPay.SelectedIndex < 0 Then
                frmMain.ErrorMsg("No Payment Type selected")
                success = False
            End If
        End If
        If success Then
            If txtKeyWord.Text.Trim = "" Then
                success = False
                frmMain.ErrorMsg("No keyword entered!")
            End If
        End If

        If success Then
            Try
                With cmd
                    .Connection = cnl
                    .CommandType = CommandType.Text
                    If Me.bIsNew Then
                        .CommandText = "INSERT INTO KeyWords(KeyWord,CatUID,TypeUID,Business,TaxDed) VALUES(" & _
                        vbCrLf & _
                        "@KeyWord," & vbCrLf & _
                        "@CatUID," & vbCrLf & _
                        "@TypeUID," & vbCrLf & _
                        "@Business," & vbCrLf & _
                        "@TaxDed)"
                    Else
                        .CommandText = "UPDATE KeyWords SET " & _
                            vbCrLf & "KeyWord=@KeyWord," & _
                            vbCrLf & "CatUID=@CatUID," & _
                            vbCrLf & "TypeUID=@TypeUID," & _
                            vbCrLf & "Business=@Business," & _
                            vbCrLf & "TaxDed=@TaxDed" & vbCrLf & _
                            "WHERE WordUID=@WordUID"
                        ' The update targets whichever row is current in the grid. With no current
                        ' row this line throws, and the catch reports the error.
                        .Parameters.AddWithValue("@WordUID", dvKeyWords(DataGrid.CurrentRow.Index)(0))
                    End If
                    ' Apostrophes are removed before storing; for example, O'Neil is saved as
                    ' ONeil.
                    .Parameters.AddWithValue("@KeyWord", txtKeyWord.Text.Trim.Replace("'", ""))
                    .Parameters.AddWithValue("@CatUID", cboCat.SelectedValue)
                    .Parameters.AddWithValue("@TypeUID", cboPay.SelectedValue)
                    ' The check boxes are stored as 1 or 0.
                    .Parameters.AddWithValue("@Business", IIf(chkBusiness.Checked = True, 1, 0))
                    .Parameters.AddWithValue("@TaxDed", IIf(chkTaxDed.Checked = True, 1, 0))
                    .ExecuteNonQuery()
                End With
                frmMain.Saved()
                ' Only the flags are cleared here. The keyword and the combos keep their values
                ' until the reload or a grid selection changes them.
                chkBusiness.Checked = False
                chkTaxDed.Checked = False
            Catch ex As Exception
                ' A failed save keeps the entry and its mode in the editors.
                frmMain.ErrMsg(ex)
                cmd.Dispose()
                Exit Sub
            End Try
            ' These steps run after every save. The next save is an update unless New is pressed
            ' again or the reload finds no rules.
            cmd.Dispose()
            bIsNew = False
            LoadKeyWords()
        End If
    End Sub
    Private Sub cmdAddCat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddCat.Click
        Try
            ' Clears the editors and marks the next save as an insert. The grid selection is left
            ' unchanged.
            bIsNew = True
            txtKeyWord.Text = ""
            cboCat.SelectedIndex = -1
            cboPay.SelectedIndex = -1
            chkBusiness.Checked = False
            chkTaxDed.Checked = False
            txtKeyWord.Focus()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    Private Sub cmdDeleteCat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteCat.Click
        ' Without a current row there is no WordUID to delete.
        If DataGrid.CurrentRow Is Nothing Then Exit Sub

        If frmMain.YesNo("Delete selected Keyword?", False) Then
            Dim cmd As New SQLiteCommand
            With cmd
                .Connection = cnl
                .CommandType = CommandType.Text
                .CommandText = "DELETE FROM KeyWords WHERE WordUID=@WordUID"
                .Parameters.AddWithValue("@WordUID", dvKeyWords(DataGrid.CurrentRow.Index)(0))
                ' There is no catch here, so a failing delete raises out of the click handler.
                .ExecuteNonQuery()
            End With
            cmd.Dispose()
            ' The reload rebinds the grid. If the last rule was deleted, it also switches the form
            ' to new-rule mode.
            LoadKeyWords()
        End If
    End Sub
    Public Sub SetBtnColor()
        Dim btnCtl As DevComponents.DotNetBar.ButtonX
        ' Only direct children of the form are visited, so buttons inside containers keep their
        ' color.
        For Each ctl As Control In Controls
            If TypeOf ctl Is DevComponents.DotNetBar.ButtonX Then
                btnCtl = ctl
                ' The symbol color follows the base color of the main form's style manager.
                btnCtl.SymbolColor = frmMain.StyleManager1.MetroColorParameters.BaseColor
            End If
        Next
    End Sub
    Private Sub frmKeyWords_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadKeyWords()
        ' Binding the grid can select its first row and fill the editors through
        ' CurrentCellChanged. These lines clear them again, for a new rule.
        cboCat.SelectedIndex = -1
        cboPay.SelectedIndex = -1
        txtKeyWord.Text = ""
        chkBusiness.Checked = False
        chkTaxDed.Checked = False
        bIsNew = True
    End Sub
End Class
