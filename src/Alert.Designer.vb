<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Alert
    Inherits DevComponents.DotNetBar.Balloon

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblMsg As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmdOK As DevComponents.DotNetBar.ButtonX

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblMsg = New DevComponents.DotNetBar.LabelX
        Me.cmdOK = New DevComponents.DotNetBar.ButtonX
        Me.SuspendLayout()
        '
        'lblMsg
        '
        Me.lblMsg.BackColor = System.Drawing.Color.Transparent
        Me.lblMsg.ForeColor = System.Drawing.Color.Black
        Me.lblMsg.Location = New System.Drawing.Point(21, 12)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(347, 56)
        Me.lblMsg.TabIndex = 19
        Me.lblMsg.WordWrap = True
        '
        'cmdOK
        '
        Me.cmdOK.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdOK.Location = New System.Drawing.Point(380, 24)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(45, 32)
        Me.cmdOK.TabIndex = 22
        Me.cmdOK.Text = "OK"
        '
        'Alert
        '
        Me.AcceptButton = Me.cmdOK
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(449, 86)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.lblMsg)
        Me.Name = "Alert"
        Me.ShowCloseButton = False
        Me.Text = "Alert"
        Me.ResumeLayout(False)

    End Sub
End Class
