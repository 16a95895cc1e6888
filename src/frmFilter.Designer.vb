<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFilter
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.dtEnd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.dtStart = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.txtPayFind = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtFindCat = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.chkBusiness = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDeduct = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.chkDateRange = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.sbAndOr = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.chkOptions = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.PayGrid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.chkPayType = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.CatGrid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.chkCategory = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.Save = New DevComponents.DotNetBar.ButtonX()
        Me.cmdClose = New DevComponents.DotNetBar.ButtonX()
        Me.chkClear = New DevComponents.DotNetBar.ButtonX()
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.txtKeyWord = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.chkNote = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.PanelEx6 = New DevComponents.DotNetBar.PanelEx()
        Me.chkDeposits = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkPositives = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip()
        CType(Me.dtEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtStart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx1.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.PanelEx3.SuspendLayout()
        CType(Me.PayGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx4.SuspendLayout()
        CType(Me.CatGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx5.SuspendLayout()
        Me.PanelEx6.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.ForeColor = System.Drawing.Color.Black
        Me.LabelX2.Location = New System.Drawing.Point(5, 62)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(35, 23)
        Me.LabelX2.TabIndex = 47
        Me.LabelX2.Text = "End:"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.ForeColor = System.Drawing.Color.Black
        Me.LabelX1.Location = New System.Drawing.Point(5, 33)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(35, 23)
        Me.LabelX1.TabIndex = 46
        Me.LabelX1.Text = "Start:"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'dtEnd
        '
        '
        '
        '
        Me.dtEnd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtEnd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtEnd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtEnd.ButtonDropDown.Visible = True
        Me.dtEnd.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.dtEnd, True)
        Me.dtEnd.IsPopupCalendarOpen = False
        Me.dtEnd.Location = New System.Drawing.Point(46, 61)
        '
        '
        '
        Me.dtEnd.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.dtEnd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtEnd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtEnd.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtEnd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtEnd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtEnd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtEnd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtEnd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtEnd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtEnd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtEnd.MonthCalendar.DisplayMonth = New Date(2015, 1, 1, 0, 0, 0, 0)
        Me.dtEnd.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.dtEnd.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.dtEnd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtEnd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtEnd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtEnd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtEnd.MonthCalendar.TodayButtonVisible = True
        Me.dtEnd.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.dtEnd.Name = "dtEnd"
        Me.dtEnd.Size = New System.Drawing.Size(78, 22)
        Me.dtEnd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtEnd.TabIndex = 45
        '
        'dtStart
        '
        '
        '
        '
        Me.dtStart.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtStart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtStart.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtStart.ButtonDropDown.Visible = True
        Me.dtStart.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.dtStart, True)
        Me.dtStart.IsPopupCalendarOpen = False
        Me.dtStart.Location = New System.Drawing.Point(46, 33)
        '
        '
        '
        Me.dtStart.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.dtStart.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtStart.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtStart.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtStart.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtStart.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtStart.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtStart.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtStart.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtStart.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtStart.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtStart.MonthCalendar.DisplayMonth = New Date(2015, 1, 1, 0, 0, 0, 0)
        Me.dtStart.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.dtStart.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.dtStart.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtStart.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtStart.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtStart.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtStart.MonthCalendar.TodayButtonVisible = True
        Me.dtStart.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.dtStart.Name = "dtStart"
        Me.dtStart.Size = New System.Drawing.Size(78, 22)
        Me.dtStart.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtStart.TabIndex = 44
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
        Me.txtPayFind.Location = New System.Drawing.Point(17, 55)
        Me.txtPayFind.Name = "txtPayFind"
        Me.txtPayFind.PreventEnterBeep = True
        Me.txtPayFind.Size = New System.Drawing.Size(207, 22)
        Me.txtPayFind.TabIndex = 56
        Me.txtPayFind.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonEmpty
        Me.txtPayFind.WatermarkText = "Search for"
        '
        'txtFindCat
        '
        Me.txtFindCat.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtFindCat.Border.Class = "TextBoxBorder"
        Me.txtFindCat.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtFindCat.DisabledBackColor = System.Drawing.Color.White
        Me.txtFindCat.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.txtFindCat, True)
        Me.txtFindCat.Location = New System.Drawing.Point(17, 55)
        Me.txtFindCat.Name = "txtFindCat"
        Me.txtFindCat.PreventEnterBeep = True
        Me.txtFindCat.Size = New System.Drawing.Size(207, 22)
        Me.txtFindCat.TabIndex = 55
        Me.txtFindCat.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonEmpty
        Me.txtFindCat.WatermarkText = "Search for"
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.ForeColor = System.Drawing.Color.Black
        Me.LabelX4.Location = New System.Drawing.Point(17, 29)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(75, 23)
        Me.LabelX4.TabIndex = 54
        Me.LabelX4.Text = "Payment Type:"
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.ForeColor = System.Drawing.Color.Black
        Me.LabelX3.Location = New System.Drawing.Point(17, 29)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(54, 23)
        Me.LabelX3.TabIndex = 53
        Me.LabelX3.Text = "Category:"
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
        Me.chkBusiness.Location = New System.Drawing.Point(33, 28)
        Me.chkBusiness.Name = "chkBusiness"
        Me.chkBusiness.Size = New System.Drawing.Size(74, 18)
        Me.chkBusiness.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkBusiness.TabIndex = 59
        Me.chkBusiness.Text = "Business"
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
        Me.chkDeduct.Location = New System.Drawing.Point(33, 68)
        Me.chkDeduct.Name = "chkDeduct"
        Me.chkDeduct.Size = New System.Drawing.Size(84, 18)
        Me.chkDeduct.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDeduct.TabIndex = 60
        Me.chkDeduct.Text = "Deductible"
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.dtStart)
        Me.PanelEx1.Controls.Add(Me.chkDateRange)
        Me.PanelEx1.Controls.Add(Me.dtEnd)
        Me.PanelEx1.Controls.Add(Me.LabelX1)
        Me.PanelEx1.Controls.Add(Me.LabelX2)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Location = New System.Drawing.Point(15, 12)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(136, 92)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.BorderWidth = 4
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx1.TabIndex = 61
        '
        'chkDateRange
        '
        '
        '
        '
        Me.chkDateRange.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDateRange.ForeColor = System.Drawing.Color.Black
        Me.chkDateRange.Location = New System.Drawing.Point(33, 3)
        Me.chkDateRange.Name = "chkDateRange"
        Me.chkDateRange.OffBackColor = System.Drawing.Color.SteelBlue
        Me.chkDateRange.OffTextColor = System.Drawing.Color.White
        Me.chkDateRange.OnBackColor = System.Drawing.Color.Firebrick
        Me.chkDateRange.OnTextColor = System.Drawing.Color.White
        Me.chkDateRange.Size = New System.Drawing.Size(66, 22)
        Me.chkDateRange.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDateRange.SwitchBackColor = System.Drawing.Color.Transparent
        Me.chkDateRange.TabIndex = 69
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.sbAndOr)
        Me.PanelEx2.Controls.Add(Me.chkOptions)
        Me.PanelEx2.Controls.Add(Me.chkBusiness)
        Me.PanelEx2.Controls.Add(Me.chkDeduct)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Location = New System.Drawing.Point(15, 110)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(136, 92)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.BorderWidth = 4
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx2.TabIndex = 62
        '
        'sbAndOr
        '
        '
        '
        '
        Me.sbAndOr.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sbAndOr.ForeColor = System.Drawing.Color.Black
        Me.sbAndOr.Location = New System.Drawing.Point(33, 47)
        Me.sbAndOr.Name = "sbAndOr"
        Me.sbAndOr.OffBackColor = System.Drawing.Color.SteelBlue
        Me.sbAndOr.OffText = "OR"
        Me.sbAndOr.OffTextColor = System.Drawing.Color.White
        Me.sbAndOr.OnBackColor = System.Drawing.Color.Firebrick
        Me.sbAndOr.OnText = "AND"
        Me.sbAndOr.OnTextColor = System.Drawing.Color.White
        Me.sbAndOr.Size = New System.Drawing.Size(60, 20)
        Me.sbAndOr.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sbAndOr.SwitchBackColor = System.Drawing.Color.Transparent
        Me.sbAndOr.TabIndex = 71
        Me.sbAndOr.Value = True
        Me.sbAndOr.ValueObject = "Y"
        '
        'chkOptions
        '
        '
        '
        '
        Me.chkOptions.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkOptions.ForeColor = System.Drawing.Color.Black
        Me.chkOptions.Location = New System.Drawing.Point(33, 3)
        Me.chkOptions.Name = "chkOptions"
        Me.chkOptions.OffBackColor = System.Drawing.Color.SteelBlue
        Me.chkOptions.OffTextColor = System.Drawing.Color.White
        Me.chkOptions.OnBackColor = System.Drawing.Color.Firebrick
        Me.chkOptions.OnTextColor = System.Drawing.Color.White
        Me.chkOptions.Size = New System.Drawing.Size(66, 22)
        Me.chkOptions.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkOptions.SwitchBackColor = System.Drawing.Color.Transparent
        Me.chkOptions.TabIndex = 70
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx3.Controls.Add(Me.PayGrid)
        Me.PanelEx3.Controls.Add(Me.chkPayType)
        Me.PanelEx3.Controls.Add(Me.LabelX4)
        Me.PanelEx3.Controls.Add(Me.txtPayFind)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Location = New System.Drawing.Point(414, 12)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(243, 386)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.BorderWidth = 4
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx3.TabIndex = 63
        '
        'PayGrid
        '
        Me.PayGrid.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PayGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.PayGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PayGrid.DefaultCellStyle = DataGridViewCellStyle4
        Me.PayGrid.EnableHeadersVisualStyles = False
        Me.PayGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.PayGrid.Location = New System.Drawing.Point(17, 84)
        Me.PayGrid.Name = "PayGrid"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PayGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.PayGrid.Size = New System.Drawing.Size(207, 279)
        Me.PayGrid.TabIndex = 72
        Me.PayGrid.UseCustomBackgroundColor = True
        '
        'chkPayType
        '
        '
        '
        '
        Me.chkPayType.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkPayType.ForeColor = System.Drawing.Color.Black
        Me.chkPayType.Location = New System.Drawing.Point(87, 3)
        Me.chkPayType.Name = "chkPayType"
        Me.chkPayType.OffBackColor = System.Drawing.Color.SteelBlue
        Me.chkPayType.OffTextColor = System.Drawing.Color.White
        Me.chkPayType.OnBackColor = System.Drawing.Color.Firebrick
        Me.chkPayType.OnTextColor = System.Drawing.Color.White
        Me.chkPayType.Size = New System.Drawing.Size(66, 22)
        Me.chkPayType.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkPayType.SwitchBackColor = System.Drawing.Color.Transparent
        Me.chkPayType.TabIndex = 70
        '
        'PanelEx4
        '
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx4.Controls.Add(Me.CatGrid)
        Me.PanelEx4.Controls.Add(Me.chkCategory)
        Me.PanelEx4.Controls.Add(Me.LabelX3)
        Me.PanelEx4.Controls.Add(Me.txtFindCat)
        Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx4.Location = New System.Drawing.Point(161, 12)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(243, 386)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx4.Style.BorderWidth = 4
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx4.TabIndex = 64
        '
        'CatGrid
        '
        Me.CatGrid.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CatGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.CatGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CatGrid.DefaultCellStyle = DataGridViewCellStyle2
        Me.CatGrid.EnableHeadersVisualStyles = False
        Me.CatGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.CatGrid.Location = New System.Drawing.Point(17, 83)
        Me.CatGrid.Name = "CatGrid"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CatGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.CatGrid.Size = New System.Drawing.Size(207, 280)
        Me.CatGrid.TabIndex = 71
        Me.CatGrid.UseCustomBackgroundColor = True
        '
        'chkCategory
        '
        '
        '
        '
        Me.chkCategory.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkCategory.ForeColor = System.Drawing.Color.Black
        Me.chkCategory.Location = New System.Drawing.Point(91, 3)
        Me.chkCategory.Name = "chkCategory"
        Me.chkCategory.OffBackColor = System.Drawing.Color.SteelBlue
        Me.chkCategory.OffTextColor = System.Drawing.Color.White
        Me.chkCategory.OnBackColor = System.Drawing.Color.Firebrick
        Me.chkCategory.OnTextColor = System.Drawing.Color.White
        Me.chkCategory.Size = New System.Drawing.Size(66, 22)
        Me.chkCategory.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkCategory.SwitchBackColor = System.Drawing.Color.Transparent
        Me.chkCategory.TabIndex = 70
        '
        'Save
        '
        Me.Save.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Save.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.Save.Location = New System.Drawing.Point(492, 404)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(75, 28)
        Me.Save.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.Save, New DevComponents.DotNetBar.SuperTooltipInfo("", "", "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to set filter", Global.ezTracker.My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lime, False, False, New System.Drawing.Size(0, 0)))
        Me.Save.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61616)
        Me.Save.SymbolColor = System.Drawing.Color.SteelBlue
        Me.Save.TabIndex = 65
        Me.Save.Text = "Set"
        '
        'cmdClose
        '
        Me.cmdClose.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdClose.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdClose.Location = New System.Drawing.Point(582, 404)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 28)
        Me.cmdClose.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdClose, New DevComponents.DotNetBar.SuperTooltipInfo("", "", "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to close Expense Filter form", Global.ezTracker.My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lime, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdClose.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61453)
        Me.cmdClose.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdClose.TabIndex = 66
        Me.cmdClose.Text = "Close"
        '
        'chkClear
        '
        Me.chkClear.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.chkClear.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.chkClear.Location = New System.Drawing.Point(15, 404)
        Me.chkClear.Name = "chkClear"
        Me.chkClear.Size = New System.Drawing.Size(75, 28)
        Me.chkClear.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.chkClear, New DevComponents.DotNetBar.SuperTooltipInfo("", "", "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to reset filter options", Global.ezTracker.My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lime, False, False, New System.Drawing.Size(0, 0)))
        Me.chkClear.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61666)
        Me.chkClear.SymbolColor = System.Drawing.Color.SteelBlue
        Me.chkClear.TabIndex = 67
        Me.chkClear.Text = "Clear"
        '
        'Highlighter1
        '
        Me.Highlighter1.ContainerControl = Me
        Me.Highlighter1.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Blue
        Me.Highlighter1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'PanelEx5
        '
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx5.Controls.Add(Me.LabelX5)
        Me.PanelEx5.Controls.Add(Me.txtKeyWord)
        Me.PanelEx5.Controls.Add(Me.chkNote)
        Me.PanelEx5.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx5.Location = New System.Drawing.Point(15, 208)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Size = New System.Drawing.Size(136, 92)
        Me.PanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx5.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx5.Style.BorderWidth = 4
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx5.TabIndex = 68
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.ForeColor = System.Drawing.Color.Black
        Me.LabelX5.Location = New System.Drawing.Point(15, 30)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(86, 23)
        Me.LabelX5.TabIndex = 69
        Me.LabelX5.Text = "Text:"
        '
        'txtKeyWord
        '
        Me.txtKeyWord.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtKeyWord.Border.Class = "TextBoxBorder"
        Me.txtKeyWord.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtKeyWord.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKeyWord.DisabledBackColor = System.Drawing.Color.White
        Me.txtKeyWord.Enabled = False
        Me.txtKeyWord.ForeColor = System.Drawing.Color.Black
        Me.txtKeyWord.Location = New System.Drawing.Point(15, 53)
        Me.txtKeyWord.Name = "txtKeyWord"
        Me.txtKeyWord.PreventEnterBeep = True
        Me.txtKeyWord.Size = New System.Drawing.Size(109, 22)
        Me.txtKeyWord.TabIndex = 71
        '
        'chkNote
        '
        '
        '
        '
        Me.chkNote.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkNote.ForeColor = System.Drawing.Color.Black
        Me.chkNote.Location = New System.Drawing.Point(33, 3)
        Me.chkNote.Name = "chkNote"
        Me.chkNote.OffBackColor = System.Drawing.Color.SteelBlue
        Me.chkNote.OffTextColor = System.Drawing.Color.White
        Me.chkNote.OnBackColor = System.Drawing.Color.Firebrick
        Me.chkNote.OnTextColor = System.Drawing.Color.White
        Me.chkNote.Size = New System.Drawing.Size(66, 22)
        Me.chkNote.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkNote.SwitchBackColor = System.Drawing.Color.Transparent
        Me.chkNote.TabIndex = 70
        '
        'PanelEx6
        '
        Me.PanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx6.Controls.Add(Me.chkDeposits)
        Me.PanelEx6.Controls.Add(Me.chkPositives)
        Me.PanelEx6.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx6.Location = New System.Drawing.Point(15, 306)
        Me.PanelEx6.Name = "PanelEx6"
        Me.PanelEx6.Size = New System.Drawing.Size(136, 92)
        Me.PanelEx6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx6.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx6.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx6.Style.BorderWidth = 4
        Me.PanelEx6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx6.Style.GradientAngle = 90
        Me.PanelEx6.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx6.TabIndex = 69
        '
        'chkDeposits
        '
        '
        '
        '
        Me.chkDeposits.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDeposits.ForeColor = System.Drawing.Color.Black
        Me.chkDeposits.Location = New System.Drawing.Point(12, 46)
        Me.chkDeposits.Name = "chkDeposits"
        Me.chkDeposits.Size = New System.Drawing.Size(108, 23)
        Me.chkDeposits.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDeposits.TabIndex = 71
        Me.chkDeposits.Text = "Deposits && Credits"
        '
        'chkPositives
        '
        '
        '
        '
        Me.chkPositives.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkPositives.ForeColor = System.Drawing.Color.Black
        Me.chkPositives.Location = New System.Drawing.Point(33, 3)
        Me.chkPositives.Name = "chkPositives"
        Me.chkPositives.OffBackColor = System.Drawing.Color.SteelBlue
        Me.chkPositives.OffTextColor = System.Drawing.Color.White
        Me.chkPositives.OnBackColor = System.Drawing.Color.Firebrick
        Me.chkPositives.OnTextColor = System.Drawing.Color.White
        Me.chkPositives.Size = New System.Drawing.Size(66, 22)
        Me.chkPositives.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkPositives.SwitchBackColor = System.Drawing.Color.Transparent
        Me.chkPositives.TabIndex = 70
        '
        'SuperTooltip1
        '
        Me.SuperTooltip1.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Global.ezTracker.My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lime, False, False, New System.Drawing.Size(0, 0))
        Me.SuperTooltip1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'frmFilter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(672, 443)
        Me.Controls.Add(Me.PanelEx6)
        Me.Controls.Add(Me.PanelEx5)
        Me.Controls.Add(Me.chkClear)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.PanelEx4)
        Me.Controls.Add(Me.PanelEx3)
        Me.Controls.Add(Me.PanelEx2)
        Me.Controls.Add(Me.PanelEx1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFilter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ledger Filter"
        CType(Me.dtEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtStart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.PanelEx3.ResumeLayout(False)
        CType(Me.PayGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx4.ResumeLayout(False)
        CType(Me.CatGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx5.ResumeLayout(False)
        Me.PanelEx6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents dtEnd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents dtStart As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents txtPayFind As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtFindCat As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkBusiness As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDeduct As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx4 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Save As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdClose As DevComponents.DotNetBar.ButtonX
    Friend WithEvents chkDateRange As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents chkPayType As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents chkCategory As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents chkOptions As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents chkClear As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CatGrid As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents PayGrid As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents PanelEx5 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtKeyWord As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents chkNote As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents PanelEx6 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents chkDeposits As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkPositives As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents sbAndOr As DevComponents.DotNetBar.Controls.SwitchButton
End Class
