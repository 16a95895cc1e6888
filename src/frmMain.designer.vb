Partial Class frmMain
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim SuperTabPanelColorTable1 As DevComponents.DotNetBar.Rendering.SuperTabPanelColorTable = New DevComponents.DotNetBar.Rendering.SuperTabPanelColorTable()
        Dim SuperTabPanelItemColorTable1 As DevComponents.DotNetBar.Rendering.SuperTabPanelItemColorTable = New DevComponents.DotNetBar.Rendering.SuperTabPanelItemColorTable()
        Dim SuperTabLinearGradientColorTable1 As DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable = New DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.lblMessage = New DevComponents.DotNetBar.LabelItem()
        Me.TC = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.PanelEx12 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelReports = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx14 = New DevComponents.DotNetBar.PanelEx()
        Me.radDetail = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.radSummary = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx13 = New DevComponents.DotNetBar.PanelEx()
        Me.radDeposits = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.radExclude = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.radInclude = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.PanelGroupBy = New DevComponents.DotNetBar.PanelEx()
        Me.radType = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.radCat = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.PanelOptions = New DevComponents.DotNetBar.PanelEx()
        Me.sbAndOr = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.chkBusiness = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkDeduct = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.PanelEx6 = New DevComponents.DotNetBar.PanelEx()
        Me.dtStart = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.dtEnd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.tabReports = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.PanelExp = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.chkSum = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.PB = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.PanelRecords = New DevComponents.DotNetBar.PanelEx()
        Me.PanelTotal = New DevComponents.DotNetBar.PanelEx()
        Me.cmdFilter = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.cmdSort = New DevComponents.DotNetBar.ButtonX()
        Me.cmdRefresh = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.chkFilter = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.cmdExport = New DevComponents.DotNetBar.ButtonX()
        Me.chkOpen = New DevComponents.DotNetBar.CheckBoxItem()
        Me.radCSV = New DevComponents.DotNetBar.CheckBoxItem()
        Me.radTXT = New DevComponents.DotNetBar.CheckBoxItem()
        Me.cmdDelete = New DevComponents.DotNetBar.ButtonX()
        Me.cmdNew = New DevComponents.DotNetBar.ButtonX()
        Me.cmdEdit = New DevComponents.DotNetBar.ButtonX()
        Me.DataGrid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.tabExp = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel4 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.PanelSystem = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx9 = New DevComponents.DotNetBar.PanelEx()
        Me.txtRestore = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtBackup = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PanelEx8 = New DevComponents.DotNetBar.PanelEx()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.cboThemes = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.PanelPay = New DevComponents.DotNetBar.PanelEx()
        Me.txtPay = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtFindPay = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cmdSavePay = New DevComponents.DotNetBar.ButtonX()
        Me.cmdDeletePay = New DevComponents.DotNetBar.ButtonX()
        Me.cmdAddPay = New DevComponents.DotNetBar.ButtonX()
        Me.PayGrid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.PanelCat = New DevComponents.DotNetBar.PanelEx()
        Me.CatGrid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.txtCat = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cmdSaveCat = New DevComponents.DotNetBar.ButtonX()
        Me.cmdDeleteCat = New DevComponents.DotNetBar.ButtonX()
        Me.cmdAddCat = New DevComponents.DotNetBar.ButtonX()
        Me.txtFindCat = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.tabUtils = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel5 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.WBHelp = New System.Windows.Forms.WebBrowser()
        Me.PanelAbout = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.ReflectionLabel1 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.lblBuild = New DevComponents.DotNetBar.LabelX()
        Me.tabHelp = New DevComponents.DotNetBar.SuperTabItem()
        Me.tabFile = New DevComponents.DotNetBar.SuperTabItem()
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TC.SuspendLayout()
        Me.SuperTabControlPanel3.SuspendLayout()
        Me.PanelEx12.SuspendLayout()
        Me.PanelReports.SuspendLayout()
        Me.PanelEx14.SuspendLayout()
        Me.PanelEx13.SuspendLayout()
        Me.PanelGroupBy.SuspendLayout()
        Me.PanelOptions.SuspendLayout()
        Me.PanelEx6.SuspendLayout()
        CType(Me.dtStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEnd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.PanelExp.SuspendLayout()
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel4.SuspendLayout()
        Me.PanelSystem.SuspendLayout()
        Me.PanelEx9.SuspendLayout()
        Me.PanelEx8.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPay.SuspendLayout()
        CType(Me.PayGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCat.SuspendLayout()
        CType(Me.CatGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel5.SuspendLayout()
        Me.PanelEx4.SuspendLayout()
        Me.PanelAbout.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'Bar1
        Me.Bar1.AccessibleDescription = "Bar1 (Bar1)"
        Me.Bar1.AccessibleName = "Bar1"
        Me.Bar1.AccessibleRole = System.Windows.Forms.AccessibleRole.ToolBar
        Me.Bar1.AntiAlias = True
        Me.Bar1.BarType = DevComponents.DotNetBar.eBarType.StatusBar
        Me.Bar1.CanMove = False
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Bar1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.lblMessage})
        Me.Bar1.Location = New System.Drawing.Point(0, 680)
        Me.Bar1.MaximumSize = New System.Drawing.Size(0, 24)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(1008, 22)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar1.TabIndex = 5
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
        'lblMessage
        Me.lblMessage.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Width = 600
        'TC
        Me.TC.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TC.ControlBox.CloseBox.Name = ""
        Me.TC.ControlBox.MenuBox.Name = ""
        Me.TC.ControlBox.Name = ""
        Me.TC.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.TC.ControlBox.MenuBox, Me.TC.ControlBox.CloseBox})
        Me.TC.Controls.Add(Me.SuperTabControlPanel3)
        Me.TC.Controls.Add(Me.SuperTabControlPanel1)
        Me.TC.Controls.Add(Me.SuperTabControlPanel4)
        Me.TC.Controls.Add(Me.SuperTabControlPanel5)
        Me.TC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TC.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TC.ForeColor = System.Drawing.Color.Black
        Me.TC.Location = New System.Drawing.Point(0, 0)
        Me.TC.Name = "TC"
        Me.TC.ReorderTabsEnabled = False
        Me.TC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TC.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TC.SelectedTabIndex = 1
        Me.TC.Size = New System.Drawing.Size(1008, 680)
        Me.TC.TabAlignment = DevComponents.DotNetBar.eTabStripAlignment.Left
        Me.TC.TabFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TC.TabIndex = 10099
        Me.TC.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.tabExp, Me.tabReports, Me.tabUtils, Me.tabHelp})
        Me.TC.Text = "SuperTabControl1"
        'SuperTabControlPanel3
        Me.SuperTabControlPanel3.Controls.Add(Me.PanelEx12)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Location = New System.Drawing.Point(55, 0)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.Size = New System.Drawing.Size(953, 680)
        Me.SuperTabControlPanel3.TabIndex = 0
        Me.SuperTabControlPanel3.TabItem = Me.tabReports
        'PanelEx12
        Me.PanelEx12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelEx12.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx12.Controls.Add(Me.PanelReports)
        Me.PanelEx12.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx12.Location = New System.Drawing.Point(13, 9)
        Me.PanelEx12.Name = "PanelEx12"
        Me.PanelEx12.Size = New System.Drawing.Size(925, 664)
        Me.PanelEx12.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx12.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx12.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx12.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx12.Style.BorderWidth = 4
        Me.PanelEx12.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx12.Style.GradientAngle = 90
        Me.PanelEx12.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx12.Style.MarginTop = 4
        Me.PanelEx12.TabIndex = 68
        Me.PanelEx12.Text = "Reports"
        'PanelReports
        Me.PanelReports.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelReports.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelReports.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelReports.Controls.Add(Me.PanelEx14)
        Me.PanelReports.Controls.Add(Me.ButtonX2)
        Me.PanelReports.Controls.Add(Me.PanelEx13)
        Me.PanelReports.Controls.Add(Me.PanelGroupBy)
        Me.PanelReports.Controls.Add(Me.PanelOptions)
        Me.PanelReports.Controls.Add(Me.PanelEx6)
        Me.PanelReports.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelReports.Location = New System.Drawing.Point(367, 39)
        Me.PanelReports.Name = "PanelReports"
        Me.PanelReports.Size = New System.Drawing.Size(191, 535)
        Me.PanelReports.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelReports.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelReports.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelReports.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelReports.Style.BorderWidth = 4
        Me.PanelReports.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelReports.Style.GradientAngle = 90
        Me.PanelReports.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelReports.Style.MarginTop = 4
        Me.PanelReports.TabIndex = 66
        Me.PanelReports.Text = "Report Parameters"
        'PanelEx14
        Me.PanelEx14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelEx14.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx14.Controls.Add(Me.radDetail)
        Me.PanelEx14.Controls.Add(Me.radSummary)
        Me.PanelEx14.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx14.Location = New System.Drawing.Point(20, 24)
        Me.PanelEx14.Name = "PanelEx14"
        Me.PanelEx14.Size = New System.Drawing.Size(152, 85)
        Me.PanelEx14.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx14.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx14.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx14.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx14.Style.BorderWidth = 4
        Me.PanelEx14.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx14.Style.GradientAngle = 90
        Me.PanelEx14.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx14.Style.MarginTop = 4
        Me.PanelEx14.TabIndex = 67
        Me.PanelEx14.Text = "Type"
        'radDetail
        Me.radDetail.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.radDetail.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.radDetail.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.radDetail, True)
        Me.radDetail.Location = New System.Drawing.Point(24, 45)
        Me.radDetail.Name = "radDetail"
        Me.radDetail.Size = New System.Drawing.Size(118, 23)
        Me.radDetail.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.radDetail.TabIndex = 1
        Me.radDetail.Text = "Detail"
        'radSummary
        Me.radSummary.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.radSummary.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.radSummary.Checked = True
        Me.radSummary.CheckState = System.Windows.Forms.CheckState.Checked
        Me.radSummary.CheckValue = "Y"
        Me.radSummary.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.radSummary, True)
        Me.radSummary.Location = New System.Drawing.Point(24, 20)
        Me.radSummary.Name = "radSummary"
        Me.radSummary.Size = New System.Drawing.Size(100, 23)
        Me.radSummary.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.radSummary.TabIndex = 0
        Me.radSummary.Text = "Summary"
        'ButtonX2
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX2.Location = New System.Drawing.Point(97, 496)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.ButtonX2, New DevComponents.DotNetBar.SuperTooltipInfo("", "", Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to view/print report", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, False, False, New System.Drawing.Size(0, 0)))
        Me.ButtonX2.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61487)
        Me.ButtonX2.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX2.TabIndex = 64
        Me.ButtonX2.Text = "Print"
        'PanelEx13
        Me.PanelEx13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelEx13.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx13.Controls.Add(Me.radDeposits)
        Me.PanelEx13.Controls.Add(Me.radExclude)
        Me.PanelEx13.Controls.Add(Me.radInclude)
        Me.PanelEx13.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx13.Location = New System.Drawing.Point(20, 388)
        Me.PanelEx13.Name = "PanelEx13"
        Me.PanelEx13.Size = New System.Drawing.Size(152, 102)
        Me.PanelEx13.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx13.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx13.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx13.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx13.Style.BorderWidth = 4
        Me.PanelEx13.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx13.Style.GradientAngle = 90
        Me.PanelEx13.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx13.Style.MarginTop = 4
        Me.PanelEx13.TabIndex = 66
        Me.PanelEx13.Text = "Deposits && Credits"
        'radDeposits
        Me.radDeposits.BackColor = System.Drawing.Color.Transparent
        Me.radDeposits.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.radDeposits.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.radDeposits.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.radDeposits, True)
        Me.radDeposits.Location = New System.Drawing.Point(24, 66)
        Me.radDeposits.Name = "radDeposits"
        Me.radDeposits.Size = New System.Drawing.Size(84, 23)
        Me.radDeposits.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.radDeposits.TabIndex = 61
        Me.radDeposits.Text = "Only"
        'radExclude
        Me.radExclude.BackColor = System.Drawing.Color.Transparent
        Me.radExclude.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.radExclude.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.radExclude.Checked = True
        Me.radExclude.CheckState = System.Windows.Forms.CheckState.Checked
        Me.radExclude.CheckValue = "Y"
        Me.radExclude.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.radExclude, True)
        Me.radExclude.Location = New System.Drawing.Point(24, 20)
        Me.radExclude.Name = "radExclude"
        Me.radExclude.Size = New System.Drawing.Size(74, 23)
        Me.radExclude.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.radExclude.TabIndex = 59
        Me.radExclude.Text = "Exclude"
        'radInclude
        Me.radInclude.BackColor = System.Drawing.Color.Transparent
        Me.radInclude.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.radInclude.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.radInclude.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.radInclude, True)
        Me.radInclude.Location = New System.Drawing.Point(24, 43)
        Me.radInclude.Name = "radInclude"
        Me.radInclude.Size = New System.Drawing.Size(84, 23)
        Me.radInclude.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.radInclude.TabIndex = 60
        Me.radInclude.Text = "Include"
        'PanelGroupBy
        Me.PanelGroupBy.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelGroupBy.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelGroupBy.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelGroupBy.Controls.Add(Me.radType)
        Me.PanelGroupBy.Controls.Add(Me.radCat)
        Me.PanelGroupBy.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelGroupBy.Location = New System.Drawing.Point(20, 115)
        Me.PanelGroupBy.Name = "PanelGroupBy"
        Me.PanelGroupBy.Size = New System.Drawing.Size(152, 85)
        Me.PanelGroupBy.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelGroupBy.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelGroupBy.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelGroupBy.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelGroupBy.Style.BorderWidth = 4
        Me.PanelGroupBy.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelGroupBy.Style.GradientAngle = 90
        Me.PanelGroupBy.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelGroupBy.Style.MarginTop = 4
        Me.PanelGroupBy.TabIndex = 38
        Me.PanelGroupBy.Text = "Group By"
        'radType
        Me.radType.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.radType.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.radType.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.radType, True)
        Me.radType.Location = New System.Drawing.Point(24, 45)
        Me.radType.Name = "radType"
        Me.radType.Size = New System.Drawing.Size(118, 23)
        Me.radType.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.radType.TabIndex = 1
        Me.radType.Text = "By Payment Type"
        'radCat
        Me.radCat.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.radCat.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.radCat.Checked = True
        Me.radCat.CheckState = System.Windows.Forms.CheckState.Checked
        Me.radCat.CheckValue = "Y"
        Me.radCat.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.radCat, True)
        Me.radCat.Location = New System.Drawing.Point(24, 20)
        Me.radCat.Name = "radCat"
        Me.radCat.Size = New System.Drawing.Size(100, 23)
        Me.radCat.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.radCat.TabIndex = 0
        Me.radCat.Text = "By Category"
        'PanelOptions
        Me.PanelOptions.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelOptions.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelOptions.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelOptions.Controls.Add(Me.sbAndOr)
        Me.PanelOptions.Controls.Add(Me.chkBusiness)
        Me.PanelOptions.Controls.Add(Me.chkDeduct)
        Me.PanelOptions.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelOptions.Location = New System.Drawing.Point(20, 297)
        Me.PanelOptions.Name = "PanelOptions"
        Me.PanelOptions.Size = New System.Drawing.Size(152, 85)
        Me.PanelOptions.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelOptions.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelOptions.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelOptions.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelOptions.Style.BorderWidth = 4
        Me.PanelOptions.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelOptions.Style.GradientAngle = 90
        Me.PanelOptions.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelOptions.Style.MarginTop = 4
        Me.PanelOptions.TabIndex = 65
        Me.PanelOptions.Text = "Options"
        'sbAndOr
        Me.sbAndOr.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sbAndOr.ForeColor = System.Drawing.Color.Black
        Me.sbAndOr.Location = New System.Drawing.Point(24, 40)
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
        Me.sbAndOr.TabIndex = 74
        Me.sbAndOr.Value = True
        Me.sbAndOr.ValueObject = "Y"
        'chkBusiness
        Me.chkBusiness.BackColor = System.Drawing.Color.Transparent
        Me.chkBusiness.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkBusiness.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.chkBusiness, True)
        Me.chkBusiness.Location = New System.Drawing.Point(24, 21)
        Me.chkBusiness.Name = "chkBusiness"
        Me.chkBusiness.Size = New System.Drawing.Size(74, 18)
        Me.chkBusiness.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkBusiness.TabIndex = 72
        Me.chkBusiness.Text = "Business"
        'chkDeduct
        Me.chkDeduct.BackColor = System.Drawing.Color.Transparent
        Me.chkDeduct.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkDeduct.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.chkDeduct, True)
        Me.chkDeduct.Location = New System.Drawing.Point(24, 61)
        Me.chkDeduct.Name = "chkDeduct"
        Me.chkDeduct.Size = New System.Drawing.Size(84, 18)
        Me.chkDeduct.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkDeduct.TabIndex = 73
        Me.chkDeduct.Text = "Deductible"
        'PanelEx6
        Me.PanelEx6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx6.Controls.Add(Me.dtStart)
        Me.PanelEx6.Controls.Add(Me.dtEnd)
        Me.PanelEx6.Controls.Add(Me.LabelX2)
        Me.PanelEx6.Controls.Add(Me.LabelX3)
        Me.PanelEx6.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx6.Location = New System.Drawing.Point(20, 206)
        Me.PanelEx6.Name = "PanelEx6"
        Me.PanelEx6.Size = New System.Drawing.Size(152, 85)
        Me.PanelEx6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx6.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx6.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx6.Style.BorderWidth = 4
        Me.PanelEx6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx6.Style.GradientAngle = 90
        Me.PanelEx6.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx6.Style.MarginTop = 4
        Me.PanelEx6.TabIndex = 62
        Me.PanelEx6.Text = "Date Range"
        'dtStart
        Me.dtStart.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtStart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtStart.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtStart.ButtonDropDown.Visible = True
        Me.dtStart.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.dtStart, True)
        Me.dtStart.IsPopupCalendarOpen = False
        Me.dtStart.Location = New System.Drawing.Point(55, 26)
        Me.dtStart.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        Me.dtStart.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtStart.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtStart.MonthCalendar.ClearButtonVisible = True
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
        'dtEnd
        Me.dtEnd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtEnd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtEnd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtEnd.ButtonDropDown.Visible = True
        Me.dtEnd.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.dtEnd, True)
        Me.dtEnd.IsPopupCalendarOpen = False
        Me.dtEnd.Location = New System.Drawing.Point(55, 52)
        Me.dtEnd.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        Me.dtEnd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtEnd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtEnd.MonthCalendar.ClearButtonVisible = True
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
        'LabelX2
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.ForeColor = System.Drawing.Color.Black
        Me.LabelX2.Location = New System.Drawing.Point(18, 26)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(35, 20)
        Me.LabelX2.TabIndex = 46
        Me.LabelX2.Text = "Start:"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Far
        'LabelX3
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.ForeColor = System.Drawing.Color.Black
        Me.LabelX3.Location = New System.Drawing.Point(18, 52)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(35, 20)
        Me.LabelX3.TabIndex = 47
        Me.LabelX3.Text = "End:"
        Me.LabelX3.TextAlignment = System.Drawing.StringAlignment.Far
        'tabReports
        Me.tabReports.AttachedControl = Me.SuperTabControlPanel3
        Me.tabReports.FixedTabSize = New System.Drawing.Size(48, 48)
        Me.tabReports.GlobalItem = False
        Me.tabReports.ImageAlignment = DevComponents.DotNetBar.ImageAlignment.TopLeft
        Me.tabReports.Name = "tabReports"
        Me.tabReports.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61474)
        Me.tabReports.SymbolSize = 24.0!
        Me.tabReports.Text = " Reports"
        Me.tabReports.TextAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        'SuperTabControlPanel1
        Me.SuperTabControlPanel1.Controls.Add(Me.PanelExp)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(56, 0)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(952, 680)
        Me.SuperTabControlPanel1.TabIndex = 1
        Me.SuperTabControlPanel1.TabItem = Me.tabExp
        'PanelExp
        Me.PanelExp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelExp.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelExp.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelExp.Controls.Add(Me.LabelX7)
        Me.PanelExp.Controls.Add(Me.chkSum)
        Me.PanelExp.Controls.Add(Me.PB)
        Me.PanelExp.Controls.Add(Me.LabelX6)
        Me.PanelExp.Controls.Add(Me.PanelRecords)
        Me.PanelExp.Controls.Add(Me.PanelTotal)
        Me.PanelExp.Controls.Add(Me.cmdFilter)
        Me.PanelExp.Controls.Add(Me.ButtonX3)
        Me.PanelExp.Controls.Add(Me.cmdSort)
        Me.PanelExp.Controls.Add(Me.cmdRefresh)
        Me.PanelExp.Controls.Add(Me.LabelX1)
        Me.PanelExp.Controls.Add(Me.chkFilter)
        Me.PanelExp.Controls.Add(Me.cmdExport)
        Me.PanelExp.Controls.Add(Me.cmdDelete)
        Me.PanelExp.Controls.Add(Me.cmdNew)
        Me.PanelExp.Controls.Add(Me.cmdEdit)
        Me.PanelExp.Controls.Add(Me.DataGrid)
        Me.PanelExp.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelExp.Location = New System.Drawing.Point(13, 9)
        Me.PanelExp.Name = "PanelExp"
        Me.PanelExp.Size = New System.Drawing.Size(926, 664)
        Me.PanelExp.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelExp.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelExp.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelExp.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelExp.Style.BorderWidth = 4
        Me.PanelExp.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelExp.Style.GradientAngle = 90
        Me.PanelExp.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelExp.Style.MarginTop = 4
        Me.PanelExp.TabIndex = 37
        Me.PanelExp.Text = "Ledger Entries"
        'LabelX7
        Me.LabelX7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.ForeColor = System.Drawing.Color.Black
        Me.LabelX7.Location = New System.Drawing.Point(625, 607)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(35, 17)
        Me.LabelX7.TabIndex = 84
        Me.LabelX7.Text = "Sum:"
        Me.LabelX7.TextAlignment = System.Drawing.StringAlignment.Far
        'chkSum
        Me.chkSum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSum.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkSum.ForeColor = System.Drawing.Color.Black
        Me.chkSum.Location = New System.Drawing.Point(666, 604)
        Me.chkSum.Name = "chkSum"
        Me.chkSum.OffBackColor = System.Drawing.Color.SteelBlue
        Me.chkSum.OffTextColor = System.Drawing.Color.White
        Me.chkSum.OnBackColor = System.Drawing.Color.Firebrick
        Me.chkSum.OnTextColor = System.Drawing.Color.White
        Me.chkSum.ReadOnlyMarkerColor = System.Drawing.Color.Transparent
        Me.chkSum.Size = New System.Drawing.Size(58, 23)
        Me.chkSum.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkSum.SwitchBackColor = System.Drawing.Color.Transparent
        Me.chkSum.TabIndex = 83
        'PB
        Me.PB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PB.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PB.Location = New System.Drawing.Point(268, 604)
        Me.PB.Name = "PB"
        Me.PB.Size = New System.Drawing.Size(307, 23)
        Me.PB.TabIndex = 82
        Me.PB.Text = "ProgressBarX1"
        Me.PB.Visible = False
        'LabelX6
        Me.LabelX6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.ForeColor = System.Drawing.Color.Black
        Me.LabelX6.Location = New System.Drawing.Point(126, 604)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(45, 23)
        Me.LabelX6.TabIndex = 81
        Me.LabelX6.Text = "Records:"
        'PanelRecords
        Me.PanelRecords.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelRecords.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelRecords.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelRecords.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelRecords.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelRecords.Location = New System.Drawing.Point(177, 604)
        Me.PanelRecords.Name = "PanelRecords"
        Me.PanelRecords.Size = New System.Drawing.Size(58, 23)
        Me.PanelRecords.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelRecords.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelRecords.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelRecords.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelRecords.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelRecords.Style.GradientAngle = 90
        Me.PanelRecords.TabIndex = 80
        'PanelTotal
        Me.PanelTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelTotal.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelTotal.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelTotal.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelTotal.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTotal.Location = New System.Drawing.Point(730, 602)
        Me.PanelTotal.Name = "PanelTotal"
        Me.PanelTotal.Size = New System.Drawing.Size(96, 26)
        Me.PanelTotal.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelTotal.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelTotal.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelTotal.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelTotal.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelTotal.Style.GradientAngle = 90
        Me.PanelTotal.TabIndex = 79
        'cmdFilter
        Me.cmdFilter.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdFilter.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdFilter.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFilter.Location = New System.Drawing.Point(837, 250)
        Me.cmdFilter.Name = "cmdFilter"
        Me.cmdFilter.Size = New System.Drawing.Size(75, 26)
        Me.cmdFilter.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdFilter, New DevComponents.DotNetBar.SuperTooltipInfo("", "", Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to set or clear Ledger filter.", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdFilter.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61616)
        Me.cmdFilter.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdFilter.TabIndex = 75
        Me.cmdFilter.Text = "Set Filter"
        'ButtonX3
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX3.Location = New System.Drawing.Point(837, 154)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(75, 26)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.ButtonX3, New DevComponents.DotNetBar.SuperTooltipInfo("", "", Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to import Ledger Entries", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, False, False, New System.Drawing.Size(0, 0)))
        Me.ButtonX3.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61584)
        Me.ButtonX3.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX3.TabIndex = 74
        Me.ButtonX3.Text = "Import"
        'cmdSort
        Me.cmdSort.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSort.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSort.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdSort.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSort.Location = New System.Drawing.Point(837, 186)
        Me.cmdSort.Name = "cmdSort"
        Me.cmdSort.Size = New System.Drawing.Size(75, 26)
        Me.cmdSort.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdSort, New DevComponents.DotNetBar.SuperTooltipInfo("", "", Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to sort Ledger Entries", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdSort.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61561)
        Me.cmdSort.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdSort.TabIndex = 73
        Me.cmdSort.Text = "Sort"
        'cmdRefresh
        Me.cmdRefresh.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdRefresh.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdRefresh.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRefresh.Location = New System.Drawing.Point(837, 218)
        Me.cmdRefresh.Name = "cmdRefresh"
        Me.cmdRefresh.Size = New System.Drawing.Size(75, 26)
        Me.cmdRefresh.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdRefresh, New DevComponents.DotNetBar.SuperTooltipInfo("", "", Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to reset Ledger columns and default sort order", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdRefresh.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61470)
        Me.cmdRefresh.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdRefresh.TabIndex = 72
        Me.cmdRefresh.Text = "Reset"
        'LabelX1
        Me.LabelX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.ForeColor = System.Drawing.Color.Black
        Me.LabelX1.Location = New System.Drawing.Point(18, 607)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(35, 17)
        Me.LabelX1.TabIndex = 71
        Me.LabelX1.Text = "Filter:"
        'chkFilter
        Me.chkFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkFilter.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkFilter.ForeColor = System.Drawing.Color.Black
        Me.chkFilter.Location = New System.Drawing.Point(53, 604)
        Me.chkFilter.Name = "chkFilter"
        Me.chkFilter.OffBackColor = System.Drawing.Color.SteelBlue
        Me.chkFilter.OffTextColor = System.Drawing.Color.White
        Me.chkFilter.OnBackColor = System.Drawing.Color.Firebrick
        Me.chkFilter.OnTextColor = System.Drawing.Color.White
        Me.chkFilter.ReadOnlyMarkerColor = System.Drawing.Color.Transparent
        Me.chkFilter.Size = New System.Drawing.Size(58, 23)
        Me.chkFilter.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkFilter.SwitchBackColor = System.Drawing.Color.Transparent
        Me.chkFilter.TabIndex = 70
        'cmdExport
        Me.cmdExport.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExport.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdExport.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExport.Location = New System.Drawing.Point(837, 122)
        Me.cmdExport.Name = "cmdExport"
        Me.cmdExport.Size = New System.Drawing.Size(75, 26)
        Me.cmdExport.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdExport.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.chkOpen, Me.radCSV, Me.radTXT})
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdExport, New DevComponents.DotNetBar.SuperTooltipInfo("", "", "Click to export current Ledger Entries. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Click down arrow to set options.", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdExport.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61579)
        Me.cmdExport.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdExport.TabIndex = 42
        Me.cmdExport.Text = "Export"
        'chkOpen
        Me.chkOpen.Checked = True
        Me.chkOpen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkOpen.GlobalItem = False
        Me.chkOpen.Name = "chkOpen"
        Me.chkOpen.Text = "Open after export"
        'radCSV
        Me.radCSV.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.radCSV.Checked = True
        Me.radCSV.CheckState = System.Windows.Forms.CheckState.Checked
        Me.radCSV.GlobalItem = False
        Me.radCSV.Name = "radCSV"
        Me.radCSV.Text = "CSV Format"
        'radTXT
        Me.radTXT.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.radTXT.GlobalItem = False
        Me.radTXT.Name = "radTXT"
        Me.radTXT.Text = "TXT Format"
        'cmdDelete
        Me.cmdDelete.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdDelete.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdDelete.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.Location = New System.Drawing.Point(837, 90)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(75, 26)
        Me.cmdDelete.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdDelete, New DevComponents.DotNetBar.SuperTooltipInfo("", "", Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to delete selected Ledger Entrie(s)", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdDelete.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61460)
        Me.cmdDelete.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdDelete.TabIndex = 39
        Me.cmdDelete.Text = "Delete"
        'cmdNew
        Me.cmdNew.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdNew.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdNew.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNew.Location = New System.Drawing.Point(837, 26)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(75, 26)
        Me.cmdNew.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdNew, New DevComponents.DotNetBar.SuperTooltipInfo("", "", Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to enter a new Ledger Entry", CType(resources.GetObject("cmdNew.SuperTooltip"), System.Drawing.Image), Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdNew.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61525)
        Me.cmdNew.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdNew.TabIndex = 38
        Me.cmdNew.Text = "New"
        'cmdEdit
        Me.cmdEdit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdEdit.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdEdit.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEdit.Location = New System.Drawing.Point(837, 58)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(75, 26)
        Me.cmdEdit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdEdit, New DevComponents.DotNetBar.SuperTooltipInfo("", "", Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to edit selected Ledger Entry", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdEdit.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61508)
        Me.cmdEdit.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdEdit.TabIndex = 37
        Me.cmdEdit.Text = "Edit"
        'DataGrid
        Me.DataGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGrid.EnableHeadersVisualStyles = False
        Me.DataGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.DataGrid.Location = New System.Drawing.Point(17, 26)
        Me.DataGrid.Name = "DataGrid"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGrid.Size = New System.Drawing.Size(809, 570)
        Me.DataGrid.TabIndex = 36
        Me.DataGrid.TabStop = False
        'tabExp
        Me.tabExp.AttachedControl = Me.SuperTabControlPanel1
        Me.tabExp.GlobalItem = False
        Me.tabExp.ImageAlignment = DevComponents.DotNetBar.ImageAlignment.TopLeft
        Me.tabExp.Name = "tabExp"
        Me.tabExp.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61781)
        Me.tabExp.SymbolSize = 24.0!
        Me.tabExp.Text = "Ledger"
        Me.tabExp.TextAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        'SuperTabControlPanel4
        Me.SuperTabControlPanel4.Controls.Add(Me.PanelSystem)
        Me.SuperTabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel4.Location = New System.Drawing.Point(58, 0)
        Me.SuperTabControlPanel4.Name = "SuperTabControlPanel4"
        Me.SuperTabControlPanel4.Size = New System.Drawing.Size(950, 680)
        Me.SuperTabControlPanel4.TabIndex = 0
        Me.SuperTabControlPanel4.TabItem = Me.tabUtils
        'PanelSystem
        Me.PanelSystem.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelSystem.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelSystem.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelSystem.Controls.Add(Me.PanelEx9)
        Me.PanelSystem.Controls.Add(Me.PanelEx8)
        Me.PanelSystem.Controls.Add(Me.PanelPay)
        Me.PanelSystem.Controls.Add(Me.PanelCat)
        Me.PanelSystem.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelSystem.Location = New System.Drawing.Point(13, 9)
        Me.PanelSystem.Name = "PanelSystem"
        Me.PanelSystem.Size = New System.Drawing.Size(922, 664)
        Me.PanelSystem.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelSystem.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelSystem.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelSystem.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelSystem.Style.BorderWidth = 4
        Me.PanelSystem.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelSystem.Style.GradientAngle = 90
        Me.PanelSystem.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelSystem.Style.MarginTop = 4
        Me.PanelSystem.TabIndex = 28
        Me.PanelSystem.Text = "System Tools"
        'PanelEx9
        Me.PanelEx9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelEx9.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx9.Controls.Add(Me.txtRestore)
        Me.PanelEx9.Controls.Add(Me.txtBackup)
        Me.PanelEx9.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx9.Location = New System.Drawing.Point(468, 23)
        Me.PanelEx9.Name = "PanelEx9"
        Me.PanelEx9.Size = New System.Drawing.Size(363, 93)
        Me.PanelEx9.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx9.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx9.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx9.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx9.Style.BorderWidth = 4
        Me.PanelEx9.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx9.Style.GradientAngle = 90
        Me.PanelEx9.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx9.Style.MarginTop = 4
        Me.PanelEx9.TabIndex = 34
        Me.PanelEx9.Text = "Database Backup/Restore"
        'txtRestore
        Me.txtRestore.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRestore.BackColor = System.Drawing.Color.White
        Me.txtRestore.Border.Class = "TextBoxBorder"
        Me.txtRestore.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtRestore.ButtonCustom.Image = CType(resources.GetObject("txtRestore.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtRestore.ButtonCustom.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61564)
        Me.txtRestore.ButtonCustom.SymbolColor = System.Drawing.Color.SteelBlue
        Me.txtRestore.ButtonCustom.Visible = True
        Me.txtRestore.ButtonCustom2.Image = CType(resources.GetObject("txtRestore.ButtonCustom2.Image"), System.Drawing.Image)
        Me.txtRestore.ButtonCustom2.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61587)
        Me.txtRestore.ButtonCustom2.SymbolColor = System.Drawing.Color.SteelBlue
        Me.txtRestore.ButtonCustom2.Visible = True
        Me.txtRestore.DisabledBackColor = System.Drawing.Color.White
        Me.txtRestore.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.txtRestore, True)
        Me.txtRestore.Location = New System.Drawing.Point(19, 60)
        Me.txtRestore.Name = "txtRestore"
        Me.txtRestore.Size = New System.Drawing.Size(327, 22)
        Me.txtRestore.TabIndex = 29
        Me.txtRestore.TabStop = False
        Me.txtRestore.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonEmpty
        Me.txtRestore.WatermarkText = "Restore location/device"
        'txtBackup
        Me.txtBackup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBackup.BackColor = System.Drawing.Color.White
        Me.txtBackup.Border.Class = "TextBoxBorder"
        Me.txtBackup.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtBackup.ButtonCustom.Image = CType(resources.GetObject("txtBackup.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtBackup.ButtonCustom.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61564)
        Me.txtBackup.ButtonCustom.SymbolColor = System.Drawing.Color.SteelBlue
        Me.txtBackup.ButtonCustom.Visible = True
        Me.txtBackup.ButtonCustom2.Image = CType(resources.GetObject("txtBackup.ButtonCustom2.Image"), System.Drawing.Image)
        Me.txtBackup.ButtonCustom2.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61465)
        Me.txtBackup.ButtonCustom2.SymbolColor = System.Drawing.Color.SteelBlue
        Me.txtBackup.ButtonCustom2.Visible = True
        Me.txtBackup.DisabledBackColor = System.Drawing.Color.White
        Me.txtBackup.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.txtBackup, True)
        Me.txtBackup.Location = New System.Drawing.Point(19, 30)
        Me.txtBackup.Name = "txtBackup"
        Me.txtBackup.Size = New System.Drawing.Size(327, 22)
        Me.txtBackup.TabIndex = 28
        Me.txtBackup.TabStop = False
        Me.txtBackup.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonEmpty
        Me.txtBackup.WatermarkText = "Backup location/device"
        'PanelEx8
        Me.PanelEx8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelEx8.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx8.Controls.Add(Me.PictureBox2)
        Me.PanelEx8.Controls.Add(Me.cboThemes)
        Me.PanelEx8.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx8.Location = New System.Drawing.Point(88, 23)
        Me.PanelEx8.Name = "PanelEx8"
        Me.PanelEx8.Size = New System.Drawing.Size(363, 93)
        Me.PanelEx8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx8.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx8.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx8.Style.BorderWidth = 4
        Me.PanelEx8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx8.Style.GradientAngle = 90
        Me.PanelEx8.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx8.Style.MarginTop = 4
        Me.PanelEx8.TabIndex = 33
        Me.PanelEx8.Text = "App Color Theme"
        'PictureBox2
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox2.ForeColor = System.Drawing.Color.Black
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(11, 14)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 31
        Me.PictureBox2.TabStop = False
        'cboThemes
        Me.cboThemes.DisplayMember = "Text"
        Me.cboThemes.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboThemes.ForeColor = System.Drawing.Color.Black
        Me.cboThemes.FormattingEnabled = True
        Me.cboThemes.ItemHeight = 16
        Me.cboThemes.Location = New System.Drawing.Point(93, 36)
        Me.cboThemes.MaxDropDownItems = 40
        Me.cboThemes.Name = "cboThemes"
        Me.cboThemes.Size = New System.Drawing.Size(252, 22)
        Me.cboThemes.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cboThemes.TabIndex = 30
        'PanelPay
        Me.PanelPay.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelPay.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelPay.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelPay.Controls.Add(Me.txtPay)
        Me.PanelPay.Controls.Add(Me.txtFindPay)
        Me.PanelPay.Controls.Add(Me.cmdSavePay)
        Me.PanelPay.Controls.Add(Me.cmdDeletePay)
        Me.PanelPay.Controls.Add(Me.cmdAddPay)
        Me.PanelPay.Controls.Add(Me.PayGrid)
        Me.PanelPay.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelPay.Location = New System.Drawing.Point(468, 131)
        Me.PanelPay.Name = "PanelPay"
        Me.PanelPay.Size = New System.Drawing.Size(363, 512)
        Me.PanelPay.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelPay.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelPay.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelPay.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelPay.Style.BorderWidth = 4
        Me.PanelPay.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelPay.Style.GradientAngle = 90
        Me.PanelPay.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelPay.Style.MarginTop = 4
        Me.PanelPay.TabIndex = 31
        Me.PanelPay.Text = "Payment Types"
        'txtPay
        Me.txtPay.BackColor = System.Drawing.Color.White
        Me.txtPay.Border.Class = "TextBoxBorder"
        Me.txtPay.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPay.DisabledBackColor = System.Drawing.Color.White
        Me.txtPay.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.txtPay, True)
        Me.txtPay.Location = New System.Drawing.Point(65, 429)
        Me.txtPay.MaxLength = 32
        Me.txtPay.Name = "txtPay"
        Me.txtPay.PreventEnterBeep = True
        Me.txtPay.Size = New System.Drawing.Size(240, 22)
        Me.txtPay.TabIndex = 47
        'txtFindPay
        Me.txtFindPay.BackColor = System.Drawing.Color.White
        Me.txtFindPay.Border.Class = "TextBoxBorder"
        Me.txtFindPay.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtFindPay.DisabledBackColor = System.Drawing.Color.White
        Me.txtFindPay.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.txtFindPay, True)
        Me.txtFindPay.Location = New System.Drawing.Point(65, 26)
        Me.txtFindPay.Name = "txtFindPay"
        Me.txtFindPay.PreventEnterBeep = True
        Me.txtFindPay.Size = New System.Drawing.Size(240, 22)
        Me.txtFindPay.TabIndex = 46
        Me.txtFindPay.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonEmpty
        Me.txtFindPay.WatermarkText = "Search for"
        'cmdSavePay
        Me.cmdSavePay.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSavePay.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdSavePay.Location = New System.Drawing.Point(230, 459)
        Me.cmdSavePay.Name = "cmdSavePay"
        Me.cmdSavePay.Size = New System.Drawing.Size(75, 28)
        Me.cmdSavePay.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdSavePay, New DevComponents.DotNetBar.SuperTooltipInfo("", "", Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to save new/edited Payment Type", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdSavePay.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61465)
        Me.cmdSavePay.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdSavePay.TabIndex = 45
        Me.cmdSavePay.Text = "Save"
        'cmdDeletePay
        Me.cmdDeletePay.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdDeletePay.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdDeletePay.Location = New System.Drawing.Point(148, 459)
        Me.cmdDeletePay.Name = "cmdDeletePay"
        Me.cmdDeletePay.Size = New System.Drawing.Size(75, 28)
        Me.cmdDeletePay.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdDeletePay, New DevComponents.DotNetBar.SuperTooltipInfo("", "", Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to delete selected Payment Type", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdDeletePay.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61460)
        Me.cmdDeletePay.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdDeletePay.TabIndex = 44
        Me.cmdDeletePay.Text = "Delete"
        'cmdAddPay
        Me.cmdAddPay.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdAddPay.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdAddPay.Location = New System.Drawing.Point(65, 459)
        Me.cmdAddPay.Name = "cmdAddPay"
        Me.cmdAddPay.Size = New System.Drawing.Size(75, 28)
        Me.cmdAddPay.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdAddPay, New DevComponents.DotNetBar.SuperTooltipInfo("", "", Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to add a new Payment Type", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdAddPay.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61525)
        Me.cmdAddPay.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdAddPay.TabIndex = 43
        Me.cmdAddPay.Text = "New"
        'PayGrid
        Me.PayGrid.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PayGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.PayGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PayGrid.DefaultCellStyle = DataGridViewCellStyle11
        Me.PayGrid.EnableHeadersVisualStyles = False
        Me.PayGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.PayGrid.Location = New System.Drawing.Point(65, 56)
        Me.PayGrid.Name = "PayGrid"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PayGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.PayGrid.Size = New System.Drawing.Size(240, 363)
        Me.PayGrid.TabIndex = 0
        Me.PayGrid.UseCustomBackgroundColor = True
        'PanelCat
        Me.PanelCat.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelCat.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelCat.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelCat.Controls.Add(Me.CatGrid)
        Me.PanelCat.Controls.Add(Me.txtCat)
        Me.PanelCat.Controls.Add(Me.cmdSaveCat)
        Me.PanelCat.Controls.Add(Me.cmdDeleteCat)
        Me.PanelCat.Controls.Add(Me.cmdAddCat)
        Me.PanelCat.Controls.Add(Me.txtFindCat)
        Me.PanelCat.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelCat.Location = New System.Drawing.Point(88, 131)
        Me.PanelCat.Name = "PanelCat"
        Me.PanelCat.Size = New System.Drawing.Size(363, 512)
        Me.PanelCat.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelCat.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelCat.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelCat.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelCat.Style.BorderWidth = 4
        Me.PanelCat.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelCat.Style.GradientAngle = 90
        Me.PanelCat.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelCat.Style.MarginTop = 4
        Me.PanelCat.TabIndex = 30
        Me.PanelCat.Text = "Ledger Categories"
        'CatGrid
        Me.CatGrid.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CatGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.CatGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CatGrid.DefaultCellStyle = DataGridViewCellStyle14
        Me.CatGrid.EnableHeadersVisualStyles = False
        Me.CatGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.CatGrid.Location = New System.Drawing.Point(60, 56)
        Me.CatGrid.Name = "CatGrid"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CatGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.CatGrid.Size = New System.Drawing.Size(240, 363)
        Me.CatGrid.TabIndex = 72
        Me.CatGrid.UseCustomBackgroundColor = True
        'txtCat
        Me.txtCat.BackColor = System.Drawing.Color.White
        Me.txtCat.Border.Class = "TextBoxBorder"
        Me.txtCat.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCat.DisabledBackColor = System.Drawing.Color.White
        Me.txtCat.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.txtCat, True)
        Me.txtCat.Location = New System.Drawing.Point(60, 429)
        Me.txtCat.MaxLength = 32
        Me.txtCat.Name = "txtCat"
        Me.txtCat.PreventEnterBeep = True
        Me.txtCat.Size = New System.Drawing.Size(240, 22)
        Me.txtCat.TabIndex = 42
        'cmdSaveCat
        Me.cmdSaveCat.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSaveCat.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdSaveCat.Location = New System.Drawing.Point(225, 459)
        Me.cmdSaveCat.Name = "cmdSaveCat"
        Me.cmdSaveCat.Size = New System.Drawing.Size(75, 28)
        Me.cmdSaveCat.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdSaveCat, New DevComponents.DotNetBar.SuperTooltipInfo("", "", Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to save new/edited Ledger Category", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdSaveCat.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61465)
        Me.cmdSaveCat.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdSaveCat.TabIndex = 41
        Me.cmdSaveCat.Text = "Save"
        'cmdDeleteCat
        Me.cmdDeleteCat.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdDeleteCat.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdDeleteCat.Location = New System.Drawing.Point(143, 459)
        Me.cmdDeleteCat.Name = "cmdDeleteCat"
        Me.cmdDeleteCat.Size = New System.Drawing.Size(75, 28)
        Me.cmdDeleteCat.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdDeleteCat, New DevComponents.DotNetBar.SuperTooltipInfo("", "", Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to delete selected Ledger Category", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdDeleteCat.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61460)
        Me.cmdDeleteCat.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdDeleteCat.TabIndex = 40
        Me.cmdDeleteCat.Text = "Delete"
        'cmdAddCat
        Me.cmdAddCat.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdAddCat.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cmdAddCat.Location = New System.Drawing.Point(60, 459)
        Me.cmdAddCat.Name = "cmdAddCat"
        Me.cmdAddCat.Size = New System.Drawing.Size(75, 28)
        Me.cmdAddCat.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdAddCat, New DevComponents.DotNetBar.SuperTooltipInfo("", "", Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to add a new Ledger Category", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdAddCat.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61525)
        Me.cmdAddCat.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdAddCat.TabIndex = 39
        Me.cmdAddCat.Text = "New"
        'txtFindCat
        Me.txtFindCat.BackColor = System.Drawing.Color.White
        Me.txtFindCat.Border.Class = "TextBoxBorder"
        Me.txtFindCat.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtFindCat.DisabledBackColor = System.Drawing.Color.White
        Me.txtFindCat.ForeColor = System.Drawing.Color.Black
        Me.Highlighter1.SetHighlightOnFocus(Me.txtFindCat, True)
        Me.txtFindCat.Location = New System.Drawing.Point(60, 26)
        Me.txtFindCat.Name = "txtFindCat"
        Me.txtFindCat.PreventEnterBeep = True
        Me.txtFindCat.Size = New System.Drawing.Size(240, 22)
        Me.txtFindCat.TabIndex = 1
        Me.txtFindCat.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonEmpty
        Me.txtFindCat.WatermarkText = "Search for"
        'tabUtils
        Me.tabUtils.AttachedControl = Me.SuperTabControlPanel4
        Me.tabUtils.GlobalItem = False
        Me.tabUtils.ImageAlignment = DevComponents.DotNetBar.ImageAlignment.TopLeft
        Me.tabUtils.Name = "tabUtils"
        Me.tabUtils.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61613)
        Me.tabUtils.SymbolSize = 24.0!
        Me.tabUtils.Text = "System"
        Me.tabUtils.TextAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        'SuperTabControlPanel5
        Me.SuperTabControlPanel5.Controls.Add(Me.PanelEx4)
        Me.SuperTabControlPanel5.Controls.Add(Me.PanelAbout)
        Me.SuperTabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel5.Location = New System.Drawing.Point(65, 0)
        Me.SuperTabControlPanel5.Name = "SuperTabControlPanel5"
        SuperTabLinearGradientColorTable1.AdaptiveGradient = False
        SuperTabLinearGradientColorTable1.Colors = New System.Drawing.Color() {System.Drawing.Color.White}
        SuperTabPanelItemColorTable1.Background = SuperTabLinearGradientColorTable1
        SuperTabPanelColorTable1.Bottom = SuperTabPanelItemColorTable1
        Me.SuperTabControlPanel5.PanelColor = SuperTabPanelColorTable1
        Me.SuperTabControlPanel5.Size = New System.Drawing.Size(943, 680)
        Me.SuperTabControlPanel5.TabIndex = 0
        Me.SuperTabControlPanel5.TabItem = Me.tabHelp
        'PanelEx4
        Me.PanelEx4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx4.Controls.Add(Me.WBHelp)
        Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx4.Location = New System.Drawing.Point(6, 103)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(922, 543)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 10073
        'WBHelp
        Me.WBHelp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WBHelp.Location = New System.Drawing.Point(0, 0)
        Me.WBHelp.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WBHelp.Name = "WBHelp"
        Me.WBHelp.Size = New System.Drawing.Size(922, 543)
        Me.WBHelp.TabIndex = 0
        'PanelAbout
        Me.PanelAbout.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelAbout.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelAbout.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelAbout.Controls.Add(Me.LabelX5)
        Me.PanelAbout.Controls.Add(Me.LabelX4)
        Me.PanelAbout.Controls.Add(Me.PictureBox1)
        Me.PanelAbout.Controls.Add(Me.LabelX17)
        Me.PanelAbout.Controls.Add(Me.ReflectionLabel1)
        Me.PanelAbout.Controls.Add(Me.lblBuild)
        Me.PanelAbout.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelAbout.Location = New System.Drawing.Point(6, 6)
        Me.PanelAbout.Name = "PanelAbout"
        Me.PanelAbout.Size = New System.Drawing.Size(922, 88)
        Me.PanelAbout.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelAbout.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelAbout.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelAbout.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelAbout.Style.BorderWidth = 4
        Me.PanelAbout.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelAbout.Style.GradientAngle = 90
        Me.PanelAbout.TabIndex = 10072
        'LabelX5
        Me.LabelX5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.ForeColor = System.Drawing.Color.Black
        Me.LabelX5.Location = New System.Drawing.Point(570, 32)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(75, 23)
        Me.LabelX5.TabIndex = 10073
        Me.LabelX5.Text = "Visit us at"
        Me.LabelX5.TextAlignment = System.Drawing.StringAlignment.Far
        'LabelX4
        Me.LabelX4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX4.ForeColor = System.Drawing.Color.Black
        Me.LabelX4.Location = New System.Drawing.Point(651, 32)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(133, 23)
        Me.LabelX4.TabIndex = 10072
        Me.LabelX4.Text = "WWW.DraviVel.example"
        'PictureBox1
        Me.PictureBox1.ForeColor = System.Drawing.Color.Black
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(13, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 10069
        Me.PictureBox1.TabStop = False
        'LabelX17
        Me.LabelX17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX17.AutoSize = True
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.ForeColor = System.Drawing.Color.Black
        Me.LabelX17.Location = New System.Drawing.Point(67, 67)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(145, 17)
        Me.LabelX17.TabIndex = 10066
        Me.LabelX17.Text = "Copyright 2015, DraviVel"
        'ReflectionLabel1
        Me.ReflectionLabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReflectionLabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel1.ForeColor = System.Drawing.Color.Black
        Me.ReflectionLabel1.Location = New System.Drawing.Point(67, 10)
        Me.ReflectionLabel1.Name = "ReflectionLabel1"
        Me.ReflectionLabel1.Size = New System.Drawing.Size(205, 61)
        Me.ReflectionLabel1.TabIndex = 10071
        Me.ReflectionLabel1.Text = "<b><font size=""+6""><i>ez</i><font color=""#009900"">Tracker</font></font><font color" & _
            "=""#8C8C8C""> Version 2.10</font></b>"
        'lblBuild
        Me.lblBuild.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBuild.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblBuild.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuild.ForeColor = System.Drawing.Color.Black
        Me.lblBuild.Location = New System.Drawing.Point(778, 36)
        Me.lblBuild.Name = "lblBuild"
        Me.lblBuild.Size = New System.Drawing.Size(134, 15)
        Me.lblBuild.TabIndex = 10067
        Me.lblBuild.Text = "Build 2.10.0.9"
        Me.lblBuild.TextAlignment = System.Drawing.StringAlignment.Center
        'tabHelp
        Me.tabHelp.AttachedControl = Me.SuperTabControlPanel5
        Me.tabHelp.GlobalItem = False
        Me.tabHelp.ImageAlignment = DevComponents.DotNetBar.ImageAlignment.TopLeft
        Me.tabHelp.Name = "tabHelp"
        Me.tabHelp.Symbol = "" & Global.Microsoft.VisualBasic.ChrW(61529)
        Me.tabHelp.SymbolSize = 24.0!
        Me.tabHelp.Text = "Help"
        Me.tabHelp.TextAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        'tabFile
        Me.tabFile.GlobalItem = False
        Me.tabFile.Image = CType(resources.GetObject("tabFile.Image"), System.Drawing.Image)
        Me.tabFile.ImageAlignment = DevComponents.DotNetBar.ImageAlignment.TopLeft
        Me.tabFile.Name = "tabFile"
        Me.tabFile.Text = "History"
        Me.tabFile.TextAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        'Highlighter1
        Me.Highlighter1.ContainerControl = Me
        Me.Highlighter1.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Yellow
        Me.Highlighter1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        'SuperTabItem1
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Image = CType(resources.GetObject("SuperTabItem1.Image"), System.Drawing.Image)
        Me.SuperTabItem1.ImageAlignment = DevComponents.DotNetBar.ImageAlignment.TopLeft
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.Text = "Monthly"
        Me.SuperTabItem1.TextAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        'StyleManager1
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Metro
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(123, Byte), Integer)))
        'SuperTooltip1
        Me.SuperTooltip1.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Nothing, My.Resources.Resources.info32, DevComponents.DotNetBar.eTooltipColor.Lemon, False, False, New System.Drawing.Size(0, 0))
        Me.SuperTooltip1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        'frmMain
        Me.ClientSize = New System.Drawing.Size(1008, 702)
        Me.Controls.Add(Me.TC)
        Me.Controls.Add(Me.Bar1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ezTracker Version 2.10"
        Me.TitleText = "<b><font size=""+6""><i>ez</i><font color=""#009900"">Tracker</font></font><font co" & _
            "lor=""#8C8C8C""> Version 2.10</font></b>"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TC.ResumeLayout(False)
        Me.SuperTabControlPanel3.ResumeLayout(False)
        Me.PanelEx12.ResumeLayout(False)
        Me.PanelReports.ResumeLayout(False)
        Me.PanelEx14.ResumeLayout(False)
        Me.PanelEx13.ResumeLayout(False)
        Me.PanelGroupBy.ResumeLayout(False)
        Me.PanelOptions.ResumeLayout(False)
        Me.PanelEx6.ResumeLayout(False)
        CType(Me.dtStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEnd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.PanelExp.ResumeLayout(False)
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControlPanel4.ResumeLayout(False)
        Me.PanelSystem.ResumeLayout(False)
        Me.PanelEx9.ResumeLayout(False)
        Me.PanelEx8.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelPay.ResumeLayout(False)
        CType(Me.PayGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCat.ResumeLayout(False)
        CType(Me.CatGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControlPanel5.ResumeLayout(False)
        Me.PanelEx4.ResumeLayout(False)
        Me.PanelAbout.ResumeLayout(False)
        Me.PanelAbout.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
