<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPayment
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dblAmount = New DevComponents.Editors.DoubleInput()
        Me.cmdSaveExp = New DevComponents.DotNetBar.ButtonX()
        Me.diExpDate = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.chkBusiness = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.txtNote = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.chkDeduct = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.txtPayFind = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtCatFind = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.cmdClose = New DevComponents.DotNetBar.ButtonX()
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.chkDeposit = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.PayGrid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.CatGrid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip()
        CType(Me.dblAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.diExpDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CatGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dblAmount
        '
        Me.dblAmount.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.dblAmount.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dblAmount.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dblAmount.ButtonCalculator.Visible = True
        Me.dblAmount.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.dblAmount.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.dblAmount, True)
        Me.dblAmount.Increment = 1.0R
        Me.dblAmount.Location = New System.Drawing.Point(102, 215)
        Me.dblAmount.Name = "dblAmount"
        Me.dblAmount.Size = New System.Drawing.Size(80, 22)
        Me.dblAmount.TabIndex = 5
        '
        'cmdSaveExp
        '
        Me.cmdSaveExp.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSaveExp.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdSaveExp.Location = New System.Drawing.Point(12, 299)
        Me.cmdSaveExp.Name = "cmdSaveExp"
        Me.cmdSaveExp.Size = New System.Drawing.Size(75, 26)
        Me.cmdSaveExp.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdSaveExp, New DevComponents.DotNetBar.SuperTooltipInfo("", "", "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to save new/edited Expense record", Global.ezTracker.My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdSaveExp.Symbol = Global.Microsoft.VisualBasic.ChrW(61465)
        Me.cmdSaveExp.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdSaveExp.TabIndex = 41
        Me.cmdSaveExp.Text = "Save"
        '
        'diExpDate
        '
        Me.diExpDate.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.diExpDate.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.diExpDate.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.diExpDate.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.diExpDate.ButtonDropDown.Visible = True
        Me.diExpDate.CustomFormat = "MM/dd/yyyy"
        Me.diExpDate.ForeColor = System.Drawing.Color.Black
        Me.diExpDate.Format = DevComponents.Editors.eDateTimePickerFormat.Custom
        Me.Highlighter1.SetHighlightOnFocus(Me.diExpDate, True)
        Me.diExpDate.IsPopupCalendarOpen = False
        Me.diExpDate.Location = New System.Drawing.Point(12, 215)
        '
        '
        '
        Me.diExpDate.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.diExpDate.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.diExpDate.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.diExpDate.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.diExpDate.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.diExpDate.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.diExpDate.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.diExpDate.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.diExpDate.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.diExpDate.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.diExpDate.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.diExpDate.MonthCalendar.DisplayMonth = New Date(2015, 1, 1, 0, 0, 0, 0)
        Me.diExpDate.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.diExpDate.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.diExpDate.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.diExpDate.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.diExpDate.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.diExpDate.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.diExpDate.MonthCalendar.TodayButtonVisible = True
        Me.diExpDate.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.diExpDate.Name = "diExpDate"
        Me.diExpDate.Size = New System.Drawing.Size(84, 22)
        Me.diExpDate.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.diExpDate.TabIndex = 4
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.ForeColor = System.Drawing.Color.Black
        Me.LabelX3.Location = New System.Drawing.Point(12, 243)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(41, 23)
        Me.LabelX3.TabIndex = 44
        Me.LabelX3.Text = "Note:"
        '
        'chkBusiness
        '
        Me.chkBusiness.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkBusiness.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkBusiness.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.chkBusiness, True)
        Me.chkBusiness.Location = New System.Drawing.Point(370, 215)
        Me.chkBusiness.Name = "chkBusiness"
        Me.chkBusiness.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkBusiness.Size = New System.Drawing.Size(59, 23)
        Me.chkBusiness.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkBusiness.TabIndex = 6
        Me.chkBusiness.Text = "Business"
        '
        'txtNote
        '
        Me.txtNote.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtNote.Border.Class = "TextBoxBorder"
        Me.txtNote.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNote.DisabledBackColor = System.Drawing.Color.White
        Me.txtNote.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.txtNote, True)
        Me.txtNote.Location = New System.Drawing.Point(12, 267)
        Me.txtNote.MaxLength = 96
        Me.txtNote.Name = "txtNote"
        Me.txtNote.PreventEnterBeep = True
        Me.txtNote.Size = New System.Drawing.Size(418, 22)
        Me.txtNote.TabIndex = 8
        '
        'chkDeduct
        '
        Me.chkDeduct.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkDeduct.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDeduct.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.chkDeduct, True)
        Me.chkDeduct.Location = New System.Drawing.Point(280, 215)
        Me.chkDeduct.Name = "chkDeduct"
        Me.chkDeduct.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkDeduct.Size = New System.Drawing.Size(84, 23)
        Me.chkDeduct.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDeduct.TabIndex = 7
        Me.chkDeduct.Text = "Deductible"
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.ForeColor = System.Drawing.Color.Black
        Me.LabelX5.Location = New System.Drawing.Point(102, 191)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(46, 23)
        Me.LabelX5.TabIndex = 43
        Me.LabelX5.Text = "Amount:"
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.ForeColor = System.Drawing.Color.Black
        Me.LabelX1.Location = New System.Drawing.Point(12, 191)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(37, 23)
        Me.LabelX1.TabIndex = 42
        Me.LabelX1.Text = "Date:"
        '
        'txtPayFind
        '
        Me.txtPayFind.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtPayFind.Border.Class = "TextBoxBorder"
        Me.txtPayFind.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPayFind.DisabledBackColor = System.Drawing.Color.White
        Me.txtPayFind.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.txtPayFind, True)
        Me.txtPayFind.Location = New System.Drawing.Point(225, 30)
        Me.txtPayFind.Name = "txtPayFind"
        Me.txtPayFind.PreventEnterBeep = True
        Me.txtPayFind.Size = New System.Drawing.Size(207, 22)
        Me.txtPayFind.TabIndex = 2
        Me.txtPayFind.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonFocused
        Me.txtPayFind.WatermarkText = "Search for"
        '
        'txtCatFind
        '
        Me.txtCatFind.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtCatFind.Border.Class = "TextBoxBorder"
        Me.txtCatFind.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCatFind.DisabledBackColor = System.Drawing.Color.White
        Me.txtCatFind.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.txtCatFind, True)
        Me.txtCatFind.Location = New System.Drawing.Point(12, 30)
        Me.txtCatFind.Name = "txtCatFind"
        Me.txtCatFind.PreventEnterBeep = True
        Me.txtCatFind.Size = New System.Drawing.Size(207, 22)
        Me.txtCatFind.TabIndex = 0
        Me.txtCatFind.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonFocused
        Me.txtCatFind.WatermarkText = "Search for"
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.ForeColor = System.Drawing.Color.Black
        Me.LabelX4.Location = New System.Drawing.Point(231, 4)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(75, 23)
        Me.LabelX4.TabIndex = 46
        Me.LabelX4.Text = "Payment Type:"
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.ForeColor = System.Drawing.Color.Black
        Me.LabelX2.Location = New System.Drawing.Point(16, 4)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(54, 23)
        Me.LabelX2.TabIndex = 45
        Me.LabelX2.Text = "Category:"
        '
        'cmdClose
        '
        Me.cmdClose.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdClose.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdClose.Location = New System.Drawing.Point(355, 299)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 26)
        Me.cmdClose.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdClose, New DevComponents.DotNetBar.SuperTooltipInfo("", "", "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to close Expense Detail form", Global.ezTracker.My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdClose.Symbol = Global.Microsoft.VisualBasic.ChrW(61453)
        Me.cmdClose.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdClose.TabIndex = 51
        Me.cmdClose.Text = "Close"
        '
        'Highlighter1
        '
        Me.Highlighter1.ContainerControl = Me
        Me.Highlighter1.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Green
        Me.Highlighter1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'chkDeposit
        '
        Me.chkDeposit.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.chkDeposit.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDeposit.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.chkDeposit, True)
        Me.chkDeposit.Location = New System.Drawing.Point(186, 215)
        Me.chkDeposit.Name = "chkDeposit"
        Me.chkDeposit.Size = New System.Drawing.Size(98, 23)
        Me.chkDeposit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDeposit.TabIndex = 52
        Me.chkDeposit.Text = "Deposit/Credit"
        '
        'PayGrid
        '
        Me.PayGrid.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PayGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.PayGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PayGrid.DefaultCellStyle = DataGridViewCellStyle2
        Me.PayGrid.EnableHeadersVisualStyles = False
        Me.PayGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.PayGrid.Location = New System.Drawing.Point(225, 58)
        Me.PayGrid.Name = "PayGrid"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PayGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.PayGrid.Size = New System.Drawing.Size(207, 132)
        Me.PayGrid.TabIndex = 53
        Me.PayGrid.UseCustomBackgroundColor = True
        '
        'CatGrid
        '
        Me.CatGrid.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CatGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.CatGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CatGrid.DefaultCellStyle = DataGridViewCellStyle5
        Me.CatGrid.EnableHeadersVisualStyles = False
        Me.CatGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.CatGrid.Location = New System.Drawing.Point(12, 58)
        Me.CatGrid.Name = "CatGrid"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CatGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.CatGrid.Size = New System.Drawing.Size(207, 132)
        Me.CatGrid.TabIndex = 54
        Me.CatGrid.UseCustomBackgroundColor = True
        '
        'SuperTooltip1
        '
        Me.SuperTooltip1.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Global.ezTracker.My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, False, False, New System.Drawing.Size(0, 0))
        Me.SuperTooltip1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'frmPayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(445, 335)
        Me.Controls.Add(Me.CatGrid)
        Me.Controls.Add(Me.PayGrid)
        Me.Controls.Add(Me.chkDeposit)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.txtPayFind)
        Me.Controls.Add(Me.txtCatFind)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.dblAmount)
        Me.Controls.Add(Me.cmdSaveExp)
        Me.Controls.Add(Me.diExpDate)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.chkBusiness)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.chkDeduct)
        Me.Controls.Add(Me.LabelX5)
        Me.Controls.Add(Me.LabelX1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPayment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ledger Detail"
        CType(Me.dblAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.diExpDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CatGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dblAmount As DevComponents.Editors.DoubleInput
    Friend WithEvents cmdSaveExp As DevComponents.DotNetBar.ButtonX
    Friend WithEvents diExpDate As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkBusiness As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents txtNote As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents chkDeduct As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtPayFind As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtCatFind As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmdClose As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents chkDeposit As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents PayGrid As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents CatGrid As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
End Class
