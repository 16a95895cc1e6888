<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportDates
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
        Me.cboDates = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.cmdClose = New DevComponents.DotNetBar.ButtonX
        Me.btnRollBack = New DevComponents.DotNetBar.ButtonX
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip
        Me.SuspendLayout()
        '
        'cboDates
        '
        Me.cboDates.DisplayMember = "Text"
        Me.cboDates.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboDates.FormattingEnabled = True
        Me.cboDates.ItemHeight = 16
        Me.cboDates.Location = New System.Drawing.Point(11, 12)
        Me.cboDates.Name = "cboDates"
        Me.cboDates.Size = New System.Drawing.Size(156, 22)
        Me.cboDates.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cboDates.TabIndex = 0
        '
        'cmdClose
        '
        Me.cmdClose.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdClose.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.cmdClose.Location = New System.Drawing.Point(92, 40)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 26)
        Me.cmdClose.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdClose, New DevComponents.DotNetBar.SuperTooltipInfo("", "", "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to close Import Dates form", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.System, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdClose.Symbol = ChrW(61453)
        Me.cmdClose.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdClose.TabIndex = 52
        Me.cmdClose.Text = "Close"
        '
        'btnRollBack
        '
        Me.btnRollBack.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnRollBack.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.btnRollBack.Location = New System.Drawing.Point(11, 40)
        Me.btnRollBack.Name = "btnRollBack"
        Me.btnRollBack.Size = New System.Drawing.Size(75, 26)
        Me.btnRollBack.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.SuperTooltip1.SetSuperTooltip(Me.btnRollBack, New DevComponents.DotNetBar.SuperTooltipInfo("", "", "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to perform rollback", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.System, False, False, New System.Drawing.Size(0, 0)))
        Me.btnRollBack.Symbol = ChrW(61714)
        Me.btnRollBack.SymbolColor = System.Drawing.Color.SteelBlue
        Me.btnRollBack.TabIndex = 80
        Me.btnRollBack.Text = "Rollback"
        '
        'SuperTooltip1
        '
        Me.SuperTooltip1.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.System, False, False, New System.Drawing.Size(0, 0))
        Me.SuperTooltip1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'frmImportDates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(179, 76)
        Me.Controls.Add(Me.btnRollBack)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cboDates)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImportDates"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import Dates"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cboDates As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents cmdClose As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnRollBack As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
End Class
