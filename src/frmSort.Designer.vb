<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSort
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
        Me.radDateD = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.radDateA = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.radCatA = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.radCatD = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.radPayA = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.radPayD = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.btnUp = New DevComponents.DotNetBar.ButtonX()
        Me.btnDown = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.cmdClose = New DevComponents.DotNetBar.ButtonX()
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip()
        Me.PanelEx1.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.SuspendLayout()
		Me.radDateD.BackColor = System.Drawing.Color.Transparent
		Me.radDateD.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.radDateD.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
		Me.radDateD.Checked = True
		Me.radDateD.CheckState = System.Windows.Forms.CheckState.Checked
		Me.radDateD.CheckValue = "Y"
		Me.radDateD.Location = New System.Drawing.Point(98, 1)
		Me.radDateD.Name = "radDateD"
		Me.radDateD.Size = New System.Drawing.Size(84, 23)
		Me.radDateD.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
		Me.radDateD.TabIndex = 1
		Me.radDateD.Text = "Descending"
		Me.radDateA.BackColor = System.Drawing.Color.Transparent
		Me.radDateA.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.radDateA.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
		Me.radDateA.Location = New System.Drawing.Point(8, 1)
		Me.radDateA.Name = "radDateA"
		Me.radDateA.Size = New System.Drawing.Size(84, 23)
		Me.radDateA.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
		Me.radDateA.TabIndex = 0
		Me.radDateA.Text = "Ascending"
		Me.radCatA.BackColor = System.Drawing.Color.Transparent
		Me.radCatA.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.radCatA.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
		Me.radCatA.Checked = True
		Me.radCatA.CheckState = System.Windows.Forms.CheckState.Checked
		Me.radCatA.CheckValue = "Y"
		Me.radCatA.Location = New System.Drawing.Point(8, 3)
		Me.radCatA.Name = "radCatA"
		Me.radCatA.Size = New System.Drawing.Size(84, 23)
		Me.radCatA.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
		Me.radCatA.TabIndex = 2
		Me.radCatA.Text = "Ascending"
		Me.radCatD.BackColor = System.Drawing.Color.Transparent
		Me.radCatD.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.radCatD.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
		Me.radCatD.Location = New System.Drawing.Point(98, 3)
		Me.radCatD.Name = "radCatD"
		Me.radCatD.Size = New System.Drawing.Size(84, 23)
		Me.radCatD.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
		Me.radCatD.TabIndex = 3
		Me.radCatD.Text = "Descending"
		Me.radPayA.BackColor = System.Drawing.Color.Transparent
		Me.radPayA.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.radPayA.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
		Me.radPayA.Checked = True
		Me.radPayA.CheckState = System.Windows.Forms.CheckState.Checked
		Me.radPayA.CheckValue = "Y"
		Me.radPayA.Location = New System.Drawing.Point(8, 1)
		Me.radPayA.Name = "radPayA"
		Me.radPayA.Size = New System.Drawing.Size(84, 23)
		Me.radPayA.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
		Me.radPayA.TabIndex = 4
		Me.radPayA.Text = "Ascending"
		Me.radPayD.BackColor = System.Drawing.Color.Transparent
		Me.radPayD.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.radPayD.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
		Me.radPayD.Location = New System.Drawing.Point(98, 1)
		Me.radPayD.Name = "radPayD"
		Me.radPayD.Size = New System.Drawing.Size(84, 23)
		Me.radPayD.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
		Me.radPayD.TabIndex = 5
		Me.radPayD.Text = "Descending"
		Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
		Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Metro
		Me.PanelEx1.Controls.Add(Me.ListBox1)
		Me.PanelEx1.Controls.Add(Me.btnUp)
		Me.PanelEx1.Controls.Add(Me.btnDown)
		Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
		Me.PanelEx1.Location = New System.Drawing.Point(13, 12)
		Me.PanelEx1.Name = "PanelEx1"
		Me.PanelEx1.Size = New System.Drawing.Size(224, 102)
		Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
		Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
		Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
		Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
		Me.PanelEx1.Style.BorderWidth = 4
		Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
		Me.PanelEx1.Style.GradientAngle = 90
		Me.PanelEx1.Style.LineAlignment = System.Drawing.StringAlignment.Near
		Me.PanelEx1.Style.MarginTop = 40
		Me.PanelEx1.TabIndex = 11
		Me.PanelEx1.Text = "Order"
		Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ListBox1.FormattingEnabled = True
		Me.ListBox1.Items.AddRange(New Object() {"Date", "Category", "Payment Type"})
		Me.ListBox1.Location = New System.Drawing.Point(85, 28)
		Me.ListBox1.Name = "ListBox1"
		Me.ListBox1.Size = New System.Drawing.Size(94, 54)
		Me.ListBox1.TabIndex = 15
		Me.btnUp.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
		Me.btnUp.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
		Me.btnUp.Location = New System.Drawing.Point(41, 28)
		Me.btnUp.Name = "btnUp"
		Me.btnUp.Size = New System.Drawing.Size(38, 23)
		Me.btnUp.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
		Me.btnUp.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF077)
		Me.btnUp.SymbolColor = System.Drawing.Color.SteelBlue
		Me.btnUp.TabIndex = 13
		Me.btnDown.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
		Me.btnDown.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
		Me.btnDown.Location = New System.Drawing.Point(41, 57)
		Me.btnDown.Name = "btnDown"
		Me.btnDown.Size = New System.Drawing.Size(38, 23)
		Me.btnDown.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
		Me.btnDown.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF078)
		Me.btnDown.SymbolColor = System.Drawing.Color.SteelBlue
		Me.btnDown.TabIndex = 14
		Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
		Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Metro
		Me.PanelEx2.Controls.Add(Me.GroupPanel3)
		Me.PanelEx2.Controls.Add(Me.GroupPanel1)
		Me.PanelEx2.Controls.Add(Me.GroupPanel2)
		Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
		Me.PanelEx2.Location = New System.Drawing.Point(13, 120)
		Me.PanelEx2.Name = "PanelEx2"
		Me.PanelEx2.Size = New System.Drawing.Size(224, 204)
		Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
		Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
		Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
		Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
		Me.PanelEx2.Style.BorderWidth = 4
		Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
		Me.PanelEx2.Style.GradientAngle = 90
		Me.PanelEx2.Style.LineAlignment = System.Drawing.StringAlignment.Near
		Me.PanelEx2.Style.MarginTop = 40
		Me.PanelEx2.TabIndex = 12
		Me.PanelEx2.Text = "Direction"
		Me.GroupPanel3.BackColor = System.Drawing.Color.White
		Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
		Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.[Default]
		Me.GroupPanel3.Controls.Add(Me.radPayA)
		Me.GroupPanel3.Controls.Add(Me.radPayD)
		Me.GroupPanel3.DisabledBackColor = System.Drawing.Color.Empty
		Me.GroupPanel3.Location = New System.Drawing.Point(18, 139)
		Me.GroupPanel3.Name = "GroupPanel3"
		Me.GroupPanel3.Size = New System.Drawing.Size(187, 50)
		Me.GroupPanel3.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
		Me.GroupPanel3.Style.BackColorGradientAngle = 90
		Me.GroupPanel3.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
		Me.GroupPanel3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
		Me.GroupPanel3.Style.BorderBottomWidth = 1
		Me.GroupPanel3.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
		Me.GroupPanel3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
		Me.GroupPanel3.Style.BorderLeftWidth = 1
		Me.GroupPanel3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
		Me.GroupPanel3.Style.BorderRightWidth = 1
		Me.GroupPanel3.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
		Me.GroupPanel3.Style.BorderTopWidth = 1
		Me.GroupPanel3.Style.CornerDiameter = 4
		Me.GroupPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.GroupPanel3.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
		Me.GroupPanel3.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
		Me.GroupPanel3.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
		Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.GroupPanel3.TabIndex = 17
		Me.GroupPanel3.Text = "Payment Type"
		Me.GroupPanel1.BackColor = System.Drawing.Color.White
		Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
		Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.[Default]
		Me.GroupPanel1.Controls.Add(Me.radDateA)
		Me.GroupPanel1.Controls.Add(Me.radDateD)
		Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
		Me.GroupPanel1.Location = New System.Drawing.Point(18, 17)
		Me.GroupPanel1.Name = "GroupPanel1"
		Me.GroupPanel1.Size = New System.Drawing.Size(187, 50)
		Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
		Me.GroupPanel1.Style.BackColorGradientAngle = 90
		Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
		Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
		Me.GroupPanel1.Style.BorderBottomWidth = 1
		Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
		Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
		Me.GroupPanel1.Style.BorderLeftWidth = 1
		Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
		Me.GroupPanel1.Style.BorderRightWidth = 1
		Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
		Me.GroupPanel1.Style.BorderTopWidth = 1
		Me.GroupPanel1.Style.CornerDiameter = 4
		Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
		Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
		Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
		Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.GroupPanel1.TabIndex = 15
		Me.GroupPanel1.Text = "Date"
		Me.GroupPanel2.BackColor = System.Drawing.Color.White
		Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
		Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.[Default]
		Me.GroupPanel2.Controls.Add(Me.radCatA)
		Me.GroupPanel2.Controls.Add(Me.radCatD)
		Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
		Me.GroupPanel2.Location = New System.Drawing.Point(18, 78)
		Me.GroupPanel2.Name = "GroupPanel2"
		Me.GroupPanel2.Size = New System.Drawing.Size(187, 50)
		Me.GroupPanel2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
		Me.GroupPanel2.Style.BackColorGradientAngle = 90
		Me.GroupPanel2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
		Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
		Me.GroupPanel2.Style.BorderBottomWidth = 1
		Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
		Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
		Me.GroupPanel2.Style.BorderLeftWidth = 1
		Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
		Me.GroupPanel2.Style.BorderRightWidth = 1
		Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
		Me.GroupPanel2.Style.BorderTopWidth = 1
		Me.GroupPanel2.Style.CornerDiameter = 4
		Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
		Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
		Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
		Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
		Me.GroupPanel2.TabIndex = 16
		Me.GroupPanel2.Text = "Category"
		Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
		Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
		Me.ButtonX2.Location = New System.Drawing.Point(81, 330)
		Me.ButtonX2.Name = "ButtonX2"
		Me.ButtonX2.Size = New System.Drawing.Size(75, 28)
		Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
		Me.SuperTooltip1.SetSuperTooltip(Me.ButtonX2, New DevComponents.DotNetBar.SuperTooltipInfo("", "", "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to sort Expense List", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Yellow, False, False, New System.Drawing.Size(0, 0)))
		Me.ButtonX2.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF079)
		Me.ButtonX2.SymbolColor = System.Drawing.Color.SteelBlue
		Me.ButtonX2.TabIndex = 13
		Me.ButtonX2.Text = "Sort"
		Me.cmdClose.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
		Me.cmdClose.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
		Me.cmdClose.Location = New System.Drawing.Point(162, 330)
		Me.cmdClose.Name = "cmdClose"
		Me.cmdClose.Size = New System.Drawing.Size(75, 28)
		Me.cmdClose.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
		Me.SuperTooltip1.SetSuperTooltip(Me.cmdClose, New DevComponents.DotNetBar.SuperTooltipInfo("", "", "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to close Sort form", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Yellow, False, False, New System.Drawing.Size(0, 0)))
		Me.cmdClose.Symbol = Global.Microsoft.VisualBasic.ChrW(&HF00D)
		Me.cmdClose.SymbolColor = System.Drawing.Color.SteelBlue
		Me.cmdClose.TabIndex = 14
		Me.cmdClose.Text = "Close"
		Me.SuperTooltip1.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Yellow, False, False, New System.Drawing.Size(0, 0))
		Me.SuperTooltip1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(251, 367)
		Me.Controls.Add(Me.cmdClose)
		Me.Controls.Add(Me.ButtonX2)
		Me.Controls.Add(Me.PanelEx2)
		Me.Controls.Add(Me.PanelEx1)
		Me.DoubleBuffered = True
		Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmSort"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Sort"
		Me.PanelEx1.ResumeLayout(False)
		Me.PanelEx2.ResumeLayout(False)
		Me.GroupPanel3.ResumeLayout(False)
		Me.GroupPanel1.ResumeLayout(False)
		Me.GroupPanel2.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents radDateD As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents radDateA As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents radCatA As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents radCatD As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents radPayA As DevComponents.DotNetBar.Controls.CheckBoxX
	Friend WithEvents radPayD As DevComponents.DotNetBar.Controls.CheckBoxX
	Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
	Friend WithEvents btnUp As DevComponents.DotNetBar.ButtonX
	Friend WithEvents btnDown As DevComponents.DotNetBar.ButtonX
	Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdClose As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
End Class
