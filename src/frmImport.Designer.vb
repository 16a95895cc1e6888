<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImport))
        Me.MergeGrid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.chkHeaderRow = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.txtFile = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cboCat = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.cboPay = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.cmdImport = New DevComponents.DotNetBar.ButtonX()
        Me.chkDeposits = New DevComponents.DotNetBar.CheckBoxItem()
        Me.chkConvert = New DevComponents.DotNetBar.CheckBoxItem()
        Me.cmdClose = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.PB = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.btnRollBack = New DevComponents.DotNetBar.ButtonX()
        Me.cboDateCol = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.cboAmountCol = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.cboNoteCol = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip()
        Me.cmdSaveCat = New DevComponents.DotNetBar.ButtonX()
        Me.PanelRule = New DevComponents.DotNetBar.PanelEx()
        Me.cboRuleCat = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.chkTaxDed = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkBusiness = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.cboRulePayType = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.txtKeyWord = New DevComponents.DotNetBar.Controls.TextBoxX()
        CType(Me.MergeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx1.SuspendLayout()
        Me.PanelRule.SuspendLayout()
        Me.SuspendLayout()
        '
        'MergeGrid
        '
        Me.MergeGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.MergeGrid.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MergeGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.MergeGrid.ColumnHeadersHeight = 28
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MergeGrid.DefaultCellStyle = DataGridViewCellStyle2
        Me.MergeGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.MergeGrid.Location = New System.Drawing.Point(12, 141)
        Me.MergeGrid.Name = "MergeGrid"
        Me.MergeGrid.Size = New System.Drawing.Size(877, 268)
        Me.MergeGrid.TabIndex = 37
        Me.MergeGrid.TabStop = False
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx1.Controls.Add(Me.chkHeaderRow)
        Me.PanelEx1.Controls.Add(Me.txtFile)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Location = New System.Drawing.Point(12, 5)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(877, 70)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.Etched
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx1.Style.BorderWidth = 4
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelEx1.Style.MarginTop = 4
        Me.PanelEx1.TabIndex = 39
        Me.PanelEx1.Text = "Input File"
        '
        'chkHeaderRow
        '
        Me.chkHeaderRow.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkHeaderRow.Location = New System.Drawing.Point(759, 22)
        Me.chkHeaderRow.Name = "chkHeaderRow"
        Me.chkHeaderRow.Size = New System.Drawing.Size(100, 23)
        Me.chkHeaderRow.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.chkHeaderRow.TabIndex = 10097
        Me.chkHeaderRow.TabStop = False
        Me.chkHeaderRow.Text = "1st Row Headers"
        '
        'txtFile
        '
        Me.txtFile.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtFile.Border.Class = "TextBoxBorder"
        Me.txtFile.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtFile.ButtonCustom.Image = CType(resources.GetObject("txtFile.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtFile.ButtonCustom.Symbol = ChrW(&HF07C)
        Me.txtFile.ButtonCustom.SymbolColor = System.Drawing.Color.SteelBlue
        Me.txtFile.ButtonCustom.Visible = True
        Me.txtFile.DisabledBackColor = System.Drawing.Color.White
        Me.txtFile.ForeColor = System.Drawing.Color.Black
        Me.txtFile.Location = New System.Drawing.Point(17, 23)
        Me.txtFile.Name = "txtFile"
        Me.txtFile.Size = New System.Drawing.Size(726, 22)
        Me.txtFile.TabIndex = 10096
        Me.txtFile.TabStop = False
        Me.txtFile.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonFocused
        Me.txtFile.WatermarkText = "Source file..."
        '
        'cboCat
        '
        Me.cboCat.DisplayMember = "Text"
        Me.cboCat.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboCat.FormattingEnabled = True
        Me.cboCat.ItemHeight = 16
        Me.cboCat.Location = New System.Drawing.Point(13, 539)
        Me.cboCat.Name = "cboCat"
        Me.cboCat.Size = New System.Drawing.Size(169, 22)
        Me.cboCat.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.cboCat.TabIndex = 40
        Me.cboCat.TabStop = False
        '
        'cboPay
        '
        Me.cboPay.DisplayMember = "Text"
        Me.cboPay.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboPay.FormattingEnabled = True
        Me.cboPay.ItemHeight = 16
        Me.cboPay.Location = New System.Drawing.Point(188, 539)
        Me.cboPay.Name = "cboPay"
        Me.cboPay.Size = New System.Drawing.Size(159, 22)
        Me.cboPay.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.cboPay.TabIndex = 41
        Me.cboPay.TabStop = False
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(13, 513)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(102, 23)
        Me.LabelX1.TabIndex = 42
        Me.LabelX1.Text = "Default Category:"
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(188, 513)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(139, 23)
        Me.LabelX2.TabIndex = 43
        Me.LabelX2.Text = "Default Payment Type:"
        '
        'cmdImport
        '
        Me.cmdImport.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdImport.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010WithBackground
        Me.cmdImport.Enabled = False
        Me.cmdImport.Location = New System.Drawing.Point(515, 537)
        Me.cmdImport.Name = "cmdImport"
        Me.cmdImport.Size = New System.Drawing.Size(75, 26)
        Me.cmdImport.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.cmdImport.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.chkDeposits, Me.chkConvert})
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdImport, New DevComponents.DotNetBar.SuperTooltipInfo("", "", "Click to start import process." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click on down arrow to set opt" & _
                "ions", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Yellow, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdImport.Symbol = ChrW(&HF085)
        Me.cmdImport.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdImport.TabIndex = 75
        Me.cmdImport.TabStop = False
        Me.cmdImport.Text = "Import"
        '
        'chkDeposits
        '
        Me.chkDeposits.GlobalItem = False
        Me.chkDeposits.Name = "chkDeposits"
        Me.chkDeposits.Text = "Include Deposits && Credits"
        '
        'chkConvert
        '
        Me.chkConvert.GlobalItem = False
        Me.chkConvert.Name = "chkConvert"
        Me.chkConvert.Text = "Reverse Amount Values"
        '
        'cmdClose
        '
        Me.cmdClose.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdClose.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010WithBackground
        Me.cmdClose.Location = New System.Drawing.Point(814, 536)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 28)
        Me.cmdClose.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdClose, New DevComponents.DotNetBar.SuperTooltipInfo("", "", vbCrLf & "Click to close Statement Import form", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Yellow, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdClose.Symbol = ChrW(&HF00D)
        Me.cmdClose.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdClose.TabIndex = 76
        Me.cmdClose.TabStop = False
        Me.cmdClose.Text = "Close"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010WithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(353, 536)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(75, 28)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.SuperTooltip1.SetSuperTooltip(Me.ButtonX1, New DevComponents.DotNetBar.SuperTooltipInfo("", "", vbCrLf & "Click to enter/edit/delete import rules", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Yellow, False, False, New System.Drawing.Size(0, 0)))
        Me.ButtonX1.Symbol = ChrW(&HF022)
        Me.ButtonX1.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX1.TabIndex = 77
        Me.ButtonX1.TabStop = False
        Me.ButtonX1.Text = "Rules"
        '
        'PB
        '
        Me.PB.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PB.Location = New System.Drawing.Point(617, 539)
        Me.PB.Name = "PB"
        Me.PB.Size = New System.Drawing.Size(180, 23)
        Me.PB.TabIndex = 78
        Me.PB.Text = "ProgressBarX1"
        Me.PB.Visible = False
        '
        'btnRollBack
        '
        Me.btnRollBack.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnRollBack.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010WithBackground
        Me.btnRollBack.Location = New System.Drawing.Point(434, 537)
        Me.btnRollBack.Name = "btnRollBack"
        Me.btnRollBack.Size = New System.Drawing.Size(75, 26)
        Me.btnRollBack.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.SuperTooltip1.SetSuperTooltip(Me.btnRollBack, New DevComponents.DotNetBar.SuperTooltipInfo("", "", vbCrLf & "Click to rollback previously imported Expense records", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Yellow, False, False, New System.Drawing.Size(0, 0)))
        Me.btnRollBack.Symbol = ChrW(&HF112)
        Me.btnRollBack.SymbolColor = System.Drawing.Color.SteelBlue
        Me.btnRollBack.TabIndex = 79
        Me.btnRollBack.TabStop = False
        Me.btnRollBack.Text = "Rollback"
        '
        'cboDateCol
        '
        Me.cboDateCol.DisplayMember = "Text"
        Me.cboDateCol.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboDateCol.FormattingEnabled = True
        Me.cboDateCol.ItemHeight = 16
        Me.cboDateCol.Location = New System.Drawing.Point(145, 101)
        Me.cboDateCol.Name = "cboDateCol"
        Me.cboDateCol.Size = New System.Drawing.Size(121, 22)
        Me.cboDateCol.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.cboDateCol.TabIndex = 80
        '
        'LabelX3
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(37, 100)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(102, 23)
        Me.LabelX3.TabIndex = 81
        Me.LabelX3.Text = "Date Column:"
        Me.LabelX3.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX4
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(309, 100)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(102, 23)
        Me.LabelX4.TabIndex = 83
        Me.LabelX4.Text = "Amount Column:"
        Me.LabelX4.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'cboAmountCol
        '
        Me.cboAmountCol.DisplayMember = "Text"
        Me.cboAmountCol.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboAmountCol.FormattingEnabled = True
        Me.cboAmountCol.ItemHeight = 16
        Me.cboAmountCol.Location = New System.Drawing.Point(417, 101)
        Me.cboAmountCol.Name = "cboAmountCol"
        Me.cboAmountCol.Size = New System.Drawing.Size(121, 22)
        Me.cboAmountCol.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.cboAmountCol.TabIndex = 82
        '
        'LabelX5
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(583, 99)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(102, 23)
        Me.LabelX5.TabIndex = 85
        Me.LabelX5.Text = "Note Column:"
        Me.LabelX5.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'cboNoteCol
        '
        Me.cboNoteCol.DisplayMember = "Text"
        Me.cboNoteCol.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboNoteCol.FormattingEnabled = True
        Me.cboNoteCol.ItemHeight = 16
        Me.cboNoteCol.Location = New System.Drawing.Point(691, 100)
        Me.cboNoteCol.Name = "cboNoteCol"
        Me.cboNoteCol.Size = New System.Drawing.Size(121, 22)
        Me.cboNoteCol.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.cboNoteCol.TabIndex = 84
        '
        'SuperTooltip1
        '
        Me.SuperTooltip1.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Yellow, False, False, New System.Drawing.Size(0, 0))
        Me.SuperTooltip1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'cmdSaveCat
        '
        Me.cmdSaveCat.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSaveCat.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010WithBackground
        Me.cmdSaveCat.Location = New System.Drawing.Point(759, 42)
        Me.cmdSaveCat.Name = "cmdSaveCat"
        Me.cmdSaveCat.Size = New System.Drawing.Size(75, 28)
        Me.cmdSaveCat.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdSaveCat, New DevComponents.DotNetBar.SuperTooltipInfo("", "", "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to save new/edited import rule", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Yellow, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdSaveCat.Symbol = ChrW(&HF019)
        Me.cmdSaveCat.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdSaveCat.TabIndex = 5
        Me.cmdSaveCat.TabStop = False
        Me.cmdSaveCat.Text = "Save"
        '
        'PanelRule
        '
        Me.PanelRule.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelRule.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelRule.Controls.Add(Me.cboRuleCat)
        Me.PanelRule.Controls.Add(Me.cmdSaveCat)
        Me.PanelRule.Controls.Add(Me.chkTaxDed)
        Me.PanelRule.Controls.Add(Me.chkBusiness)
        Me.PanelRule.Controls.Add(Me.cboRulePayType)
        Me.PanelRule.Controls.Add(Me.LabelX6)
        Me.PanelRule.Controls.Add(Me.LabelX7)
        Me.PanelRule.Controls.Add(Me.LabelX8)
        Me.PanelRule.Controls.Add(Me.txtKeyWord)
        Me.PanelRule.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelRule.Location = New System.Drawing.Point(12, 415)
        Me.PanelRule.Name = "PanelRule"
        Me.PanelRule.Size = New System.Drawing.Size(877, 92)
        Me.PanelRule.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelRule.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelRule.Style.Border = DevComponents.DotNetBar.eBorderType.Etched
        Me.PanelRule.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelRule.Style.BorderWidth = 4
        Me.PanelRule.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelRule.Style.GradientAngle = 90
        Me.PanelRule.Style.LineAlignment = System.Drawing.StringAlignment.Near
        Me.PanelRule.Style.MarginTop = 4
        Me.PanelRule.TabIndex = 86
        Me.PanelRule.Text = "Import Rule"
        '
        'cboRuleCat
        '
        Me.cboRuleCat.DisplayMember = "Text"
        Me.cboRuleCat.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboRuleCat.FormattingEnabled = True
        Me.cboRuleCat.ItemHeight = 16
        Me.cboRuleCat.Location = New System.Drawing.Point(159, 45)
        Me.cboRuleCat.Name = "cboRuleCat"
        Me.cboRuleCat.Size = New System.Drawing.Size(169, 22)
        Me.cboRuleCat.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.cboRuleCat.TabIndex = 1
        '
        'chkTaxDed
        '
        Me.chkTaxDed.BackColor = System.Drawing.Color.Transparent
        Me.chkTaxDed.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkTaxDed.Location = New System.Drawing.Point(624, 45)
        Me.chkTaxDed.Name = "chkTaxDed"
        Me.chkTaxDed.Size = New System.Drawing.Size(80, 23)
        Me.chkTaxDed.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.chkTaxDed.TabIndex = 4
        Me.chkTaxDed.Text = "Tax Ded"
        '
        'chkBusiness
        '
        Me.chkBusiness.BackColor = System.Drawing.Color.Transparent
        Me.chkBusiness.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkBusiness.Location = New System.Drawing.Point(534, 45)
        Me.chkBusiness.Name = "chkBusiness"
        Me.chkBusiness.Size = New System.Drawing.Size(80, 23)
        Me.chkBusiness.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.chkBusiness.TabIndex = 3
        Me.chkBusiness.Text = "Business"
        '
        'cboRulePayType
        '
        Me.cboRulePayType.DisplayMember = "Text"
        Me.cboRulePayType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboRulePayType.ForeColor = System.Drawing.Color.Black
        Me.cboRulePayType.FormattingEnabled = True
        Me.cboRulePayType.ItemHeight = 16
        Me.cboRulePayType.Location = New System.Drawing.Point(338, 45)
        Me.cboRulePayType.Name = "cboRulePayType"
        Me.cboRulePayType.Size = New System.Drawing.Size(186, 22)
        Me.cboRulePayType.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.cboRulePayType.TabIndex = 2
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.ForeColor = System.Drawing.Color.Black
        Me.LabelX6.Location = New System.Drawing.Point(338, 20)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(75, 23)
        Me.LabelX6.TabIndex = 88
        Me.LabelX6.Text = "Payment Type:"
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.ForeColor = System.Drawing.Color.Black
        Me.LabelX7.Location = New System.Drawing.Point(159, 20)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(75, 23)
        Me.LabelX7.TabIndex = 87
        Me.LabelX7.Text = "Category:"
        '
        'LabelX8
        '
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.ForeColor = System.Drawing.Color.Black
        Me.LabelX8.Location = New System.Drawing.Point(36, 20)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(75, 23)
        Me.LabelX8.TabIndex = 86
        Me.LabelX8.Text = "Key Word:"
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
        Me.txtKeyWord.ForeColor = System.Drawing.Color.Black
        Me.txtKeyWord.Location = New System.Drawing.Point(36, 45)
        Me.txtKeyWord.Name = "txtKeyWord"
        Me.txtKeyWord.PreventEnterBeep = True
        Me.txtKeyWord.Size = New System.Drawing.Size(113, 22)
        Me.txtKeyWord.TabIndex = 0
        '
        'frmImport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(901, 575)
        Me.Controls.Add(Me.PanelRule)
        Me.Controls.Add(Me.LabelX5)
        Me.Controls.Add(Me.cboNoteCol)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.cboAmountCol)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.cboDateCol)
        Me.Controls.Add(Me.btnRollBack)
        Me.Controls.Add(Me.PB)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdImport)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.cboPay)
        Me.Controls.Add(Me.cboCat)
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.MergeGrid)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Statement Import"
        CType(Me.MergeGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelRule.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MergeGrid As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents txtFile As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents chkHeaderRow As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents cboCat As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents cboPay As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmdImport As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdClose As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PB As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents btnRollBack As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cboDateCol As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cboAmountCol As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cboNoteCol As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents chkDeposits As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents chkConvert As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents PanelRule As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtKeyWord As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents cboRuleCat As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents cmdSaveCat As DevComponents.DotNetBar.ButtonX
    Friend WithEvents chkTaxDed As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkBusiness As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents cboRulePayType As DevComponents.DotNetBar.Controls.ComboBoxEx
End Class
