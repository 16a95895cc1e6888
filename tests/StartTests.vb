''' <summary>
''' Checks that a first start makes an empty database, and that a restart on the same folder
''' restores the window bounds, the theme and a category saved before closing.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub FirstStartCreatesDatabaseAndNextStartRestoresWindowThemeAndData()
        UI.Run(Sub()
                   StartProgram()
                   Dim sFolder As String = gsAppData
                   With Forms.frmMain
                       Assert.Same(.tabExp, .TC.SelectedTab)
                       Assert.Equal("0", .PanelRecords.Text)
                       Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM Expenses"))
                       .TC.SelectedTab = .tabUtils
                       .cmdAddCat.PerformClick()
                       .txtCat.Text = "Groceries"
                       .cmdSaveCat.PerformClick()
                       .cboThemes.SelectedIndex = 2
                       ' Set to Normal first so the bounds given next belong to the window itself,
                       ' not to a maximised window.
                       .WindowState = FormWindowState.Normal
                       .SetBounds(40, 50, 900, 700)
                       .Close()
                   End With
                   Dim sTheme As String = gsAppTheme

                   ' Passing the kept folder reuses the database from the first run instead of
                   ' making a new one.
                   StartProgram(sFolder)
                   With Forms.frmMain
                       Assert.Equal(New Drawing.Rectangle(40, 50, 900, 700), .Bounds)
                       Assert.Equal(sTheme, .cboThemes.Text)
                       Assert.Equal(sTheme, .StyleManager1.MetroColorParameters.ThemeName)
                       Assert.Equal("Groceries", .CatGrid.Rows(0).Cells(1).Value)
                   End With
               End Sub)
    End Sub
End Class
