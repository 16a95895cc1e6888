' Records one expense, deposit or automatic payment in SQLite against a category and a payment
' type picked from two grids. On load the form styles its grids and buttons, fills both grids from
' the database and selects the first row of each. The public fields are read when Save is clicked,
' so callers set them before then: bIsAuto picks the Expenses or AutoPayments table, and bIsNew
' with lExpUID picks between an insert and an update of an existing row. After a save, the inputs
' are reset and the main form is notified; in edit mode the form also closes.
Option Explicit On
Imports System.Data.SQLite
Public Class frmPayment
    ''' <summary>
    ''' True inserts a new row on save; False updates the row whose key is lExpUID.
    ''' </summary>
    Public bIsNew As Boolean = False
    Public lExpUID As Long
	''' <summary>
	''' When True, saving goes through SaveAuto into AutoPayments instead of Expenses.
	''' </summary>
	Public bIsAuto As Boolean = False

	Private Sub frmPayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		SetDataGridStyle(CatGrid, True)
		SetDataGridStyle(PayGrid, True)
		SetCboLook(CatGrid)
		SetCboLook(PayGrid)
		SetBtnColor()
		LoadCats()
        LoadPayTypes()
        ' With empty search text IndexOf returns 0 on the first row, so each grid starts with its
        ' first row selected.
        FindCat(Nothing, Nothing)
        FindPay(Nothing, Nothing)
	End Sub

	Private Sub cmdSaveExp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSaveExp.Click
		Dim cmd As New SQLiteCommand

        Dim dAmount As Double = 0
		' Either grid is empty while no category or payment type exists yet.
		If CatGrid.CurrentRow Is Nothing Then frmMain.ErrorMsg("No category selected!") : Exit Sub
		If PayGrid.CurrentRow Is Nothing Then frmMain.ErrorMsg("No Payment Type selected") : Exit Sub
		If bIsAuto = False Then
			dAmount = dblAmount.Value
			' Amounts that are not deposits are stored as negatives, e.g. 25 becomes -25; a
			' deposit or an already negative entry is kept as entered.
			If chkDeposit.Checked = False Then
				If dAmount > 0 Then
					dAmount = dAmount * -1
				End If
			End If

			With cmd
				.Connection = cnl
				.CommandType = CommandType.Text

				If bIsNew = True Then
					' The hidden first column of each grid holds the row key, so Cells(0) of the
					' current row supplies CatUID and PayUID.
					.CommandText = "INSERT INTO Expenses(DatePaid,CatUID,PayUID,Amount,Business,TaxDed,Note,Imported) VALUES(@DatePaid," & _
					 CatGrid.Rows(CatGrid.CurrentRow.Index).Cells(0).Value.ToString & "," & _
					 PayGrid.Rows(PayGrid.CurrentRow.Index).Cells(0).Value.ToString & "," & _
					  "@Amount," & _
					   IIf(chkBusiness.Checked = True, 1, 0) & "," & _
						IIf(chkDeduct.Checked = True, 1, 0) & "," & _
						 "@Note,'')"
					' Apostrophes are stripped from the note before binding, e.g. "it's" is saved
					' as "its".
					.Parameters.AddWithValue("@Note", txtNote.Text.Trim.Replace("'", ""))
				Else
					.CommandText = "UPDATE Expenses SET DatePaid=@DatePaid," & _
					 "CatUID=" & CatGrid.Rows(CatGrid.CurrentRow.Index).Cells(0).Value.ToString & "," & _
					  "PayUID=" & PayGrid.Rows(PayGrid.CurrentRow.Index).Cells(0).Value.ToString & "," & _
					   "Amount=@Amount," & _
						"Business=" & IIf(chkBusiness.Checked = True, 1, 0) & "," & _
						 "TaxDed=" & IIf(chkDeduct.Checked = True, 1, 0) & "," & _
							"Note=@Note" & _
							 " WHERE ExpenseUID=" & lExpUID
					.Parameters.AddWithValue("@Note", txtNote.Text.Trim.Replace("'", ""))
				End If
				' The date is stored as yyyy/MM/dd text, so these strings sort in date order.
				.Parameters.AddWithValue("@DatePaid", Format(diExpDate.Value, "yyyy/MM/dd"))
				.Parameters.AddWithValue("@Amount", dAmount)

				.ExecuteNonQuery()
				cmd.Dispose()
				frmMain.Saved()
				' Refreshes the main form's history list so the new or changed row shows there.
				frmMain.LoadHist()
				dblAmount.Value = 0
				txtNote.Text = ""
				chkBusiness.Checked = False
				chkDeduct.Checked = False
				' In insert mode the form stays open with cleared inputs, ready for the next
				' entry.
				If bIsNew = False Then
					Me.Close()
				End If
			End With
		Else
			SaveAuto()
		End If
	End Sub

	Private Sub SaveAuto()
		Dim cmd As New SQLiteCommand
		With cmd
			.Connection = cnl
			.CommandType = CommandType.Text

			If bIsNew = True Then
				.CommandText = "INSERT INTO AutoPayments(DatePaid,CatUID,PayUID,Amount,Business,TaxDed,Note) VALUES(@DatePaid," & _
				 CatGrid.Rows(CatGrid.CurrentRow.Index).Cells(0).Value.ToString & "," & _
				 PayGrid.Rows(PayGrid.CurrentRow.Index).Cells(0).Value.ToString & "," & _
				  "@Amount," & _
				   IIf(chkBusiness.Checked = True, 1, 0) & "," & _
					IIf(chkDeduct.Checked = True, 1, 0) & "," & _
					 "@Note)"
			Else
				' Updates the AutoPayments row whose key equals lExpUID.
				.CommandText = "UPDATE AutoPayments SET DatePaid=@DatePaid," & _
				 "CatUID=" & CatGrid.Rows(CatGrid.CurrentRow.Index).Cells(0).Value.ToString & "," & _
				  "PayUID=" & PayGrid.Rows(PayGrid.CurrentRow.Index).Cells(0).Value.ToString & "," & _
				   "Amount=@Amount," & _
					"Business=" & IIf(chkBusiness.Checked = True, 1, 0) & "," & _
					 "TaxDed=" & IIf(chkDeduct.Checked = True, 1, 0) & "," & _
						"Note=@Note" & _
						 " WHERE AutoPayeUID=" & lExpUID
			End If
			.Parameters.AddWithValue("@DatePaid", Format(diExpDate.Value, "yyyy/MM/dd"))
			' The amount is saved as entered, without the sign change and the deposit check used
			' for ordinary expenses.
			.Parameters.AddWithValue("@Amount", dblAmount.Value)
			.Parameters.AddWithValue("@Note", txtNote.Text.Trim.Replace("'", ""))

			.ExecuteNonQuery()
			dblAmount.Value = 0
			txtNote.Text = ""
			chkBusiness.Checked = False
			chkDeduct.Checked = False
			frmMain.Saved()
			If bIsNew = False Then
				Me.Close()
			End If
		End With

		cmd.Dispose()
	End Sub

	Private Sub LoadCats()
		Dim cmd As New SQLiteCommand
		Dim da As SQLiteDataAdapter
		Dim ds As New DataSet
		Dim dv As DataView = Nothing
		Dim col As DataGridViewTextBoxColumn
		Try
			With cmd
				.Connection = cnl
				.CommandType = CommandType.Text
				.CommandText = "SELECT CatUID,Category FROM Categories WHERE IsDeleted=0 ORDER By Category COLLATE NOCASE"
			End With

			da = New SQLiteDataAdapter(cmd)
			da.Fill(ds, "Cats")
			' Binding the DefaultView lets the grid sort the rows when a column header is clicked.
			dv = ds.Tables(0).DefaultView

			' Columns are cleared and then built by hand so a reload does not add them a second
			' time.
			CatGrid.Columns.Clear()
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
				.HeaderText = ""
				' Sizing the visible column to the grid width makes it fill the grid.
				.MinimumWidth = CatGrid.Width - 4
				.SortMode = DataGridViewColumnSortMode.Automatic
			End With
			CatGrid.Columns.Add(col)
			CatGrid.DataSource = dv

		Catch ex As Exception
			frmMain.ErrMsg(ex)
		End Try

		cmd.Dispose()
	End Sub

	Private Sub LoadPayTypes()
		Dim cmd As New SQLiteCommand
		Dim da As SQLiteDataAdapter
		Dim ds As New DataSet
		Dim dv As DataView = Nothing
		Dim col As DataGridViewTextBoxColumn
		Try
			' The data source is detached before the columns are cleared, so the old binding is
			' dropped before the columns are rebuilt.
			PayGrid.DataSource = Nothing
			PayGrid.Columns.Clear()
			With cmd
				.Connection = cnl
				.CommandType = CommandType.Text
				.CommandText = "SELECT TypeUID,Description FROM PaymentTypes WHERE IsDeleted=0 ORDER By Description COLLATE NOCASE"
			End With

			da = New SQLiteDataAdapter(cmd)
			da.Fill(ds, "Pays")
			dv = ds.Tables(0).DefaultView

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
				.HeaderText = ""
				.MinimumWidth = CatGrid.Width - 4
				.SortMode = DataGridViewColumnSortMode.Automatic
			End With
			PayGrid.Columns.Add(col)
			PayGrid.DataSource = dv
		Catch ex As Exception
			frmMain.ErrMsg(ex)
		End Try
		cmd.Dispose()
	End Sub

	Private Sub FindCat(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCatFind.TextChanged
		Dim sFind As String = txtCatFind.Text.Trim.ToUpper
		' Moves the current cell down row by row until a description contains the typed text,
		' ignoring case, e.g. "gas" stops on "Gasoline"; if nothing matches, the last row stays
		' selected, and an empty grid is left unchanged.
		For i As Integer = 0 To CatGrid.RowCount - 1
			CatGrid.CurrentCell = CatGrid.Rows(i).Cells(1)
			Dim sCat As String = CatGrid.CurrentRow.Cells(1).Value.ToString.ToUpper
			If sCat.IndexOf(sFind) <> -1 Then
				Exit For
			End If
		Next
	End Sub

	Private Sub FindPay(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPayFind.TextChanged
		Dim sFind As String = txtPayFind.Text.Trim.ToUpper
		' Searches the payment types the same way as FindCat, moving the selection until the text
		' is found.
		For i As Integer = 0 To PayGrid.RowCount - 1
			PayGrid.CurrentCell = PayGrid.Rows(i).Cells(1)
			Dim sPay As String = PayGrid.CurrentRow.Cells(1).Value.ToString.ToUpper
			If sPay.IndexOf(sFind) <> -1 Then
				Exit For
			End If
		Next
	End Sub

	Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
		Me.Close()
	End Sub

	Public Sub SetBtnColor()
		' Only controls placed directly on the form are checked, so buttons inside containers keep
		' their own symbol color.
		For Each ctl As Control In Controls
			If TypeOf (ctl) Is DevComponents.DotNetBar.ButtonX Then
				Dim btn = DirectCast(ctl, DevComponents.DotNetBar.ButtonX)
				btn.SymbolColor = frmMain.StyleManager1.MetroColorParameters.BaseColor
			End If
		Next
	End Sub

End Class
