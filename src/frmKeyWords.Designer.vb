<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKeyWords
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

    'NOTE: the following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.cboCat = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.cboPay = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.DataGrid = New DevComponents.DotNetBar.Controls.DataGridViewX
        Me.KeyWord = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Category = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CatUID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PayUID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PayType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Business = New DevComponents.DotNetBar.Controls.DataGridViewCheckBoxXColumn
        Me.TaxDed = New DevComponents.DotNetBar.Controls.DataGridViewCheckBoxXColumn
        Me.txtKeyWord = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.cmdSaveCat = New DevComponents.DotNetBar.ButtonX
        Me.cmdDeleteCat = New DevComponents.DotNetBar.ButtonX
        Me.cmdAddCat = New DevComponents.DotNetBar.ButtonX
        Me.cmdClose = New DevComponents.DotNetBar.ButtonX
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip
        Me.chkBusiness = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.chkTaxDed = New DevComponents.DotNetBar.Controls.CheckBoxX
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'cboCat
        Me.cboCat.DisplayMember = "Text"
        Me.cboCat.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboCat.ForeColor = System.Drawing.Color.Black
        Me.cboCat.FormattingEnabled = True
        Me.cboCat.ItemHeight = 16
        Me.cboCat.Location = New System.Drawing.Point(139, 305)
        Me.cboCat.Name = "cboCat"
        Me.cboCat.Size = New System.Drawing.Size(155, 22)
        Me.cboCat.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cboCat.TabIndex = 1
        'cboPay
        Me.cboPay.DisplayMember = "Text"
        Me.cboPay.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboPay.ForeColor = System.Drawing.Color.Black
        Me.cboPay.FormattingEnabled = True
        Me.cboPay.ItemHeight = 16
        Me.cboPay.Location = New System.Drawing.Point(306, 305)
        Me.cboPay.Name = "cboPay"
        Me.cboPay.Size = New System.Drawing.Size(186, 22)
        Me.cboPay.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.cboPay.TabIndex = 2
        'DataGrid
        Me.DataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.DataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KeyWord, Me.Category, Me.CatUID, Me.PayUID, Me.PayType, Me.Business, Me.TaxDed})
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGrid.EnableHeadersVisualStyles = False
        Me.DataGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.DataGrid.Location = New System.Drawing.Point(14, 21)
        Me.DataGrid.Name = "DataGrid"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.DataGrid.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGrid.Size = New System.Drawing.Size(682, 258)
        Me.DataGrid.TabIndex = 2
        Me.DataGrid.TabStop = False
        'KeyWord
        Me.KeyWord.DataPropertyName = "KeyWord"
        Me.KeyWord.HeaderText = "Key Word"
        Me.KeyWord.Name = "KeyWord"
        'Category
        Me.Category.DataPropertyName = "Category"
        Me.Category.HeaderText = "Category"
        Me.Category.Name = "Category"
        Me.Category.Width = 200
        'CatUID
        Me.CatUID.DataPropertyName = "CatUID"
        Me.CatUID.HeaderText = "CatUID"
        Me.CatUID.Name = "CatUID"
        Me.CatUID.Visible = False
        'PayUID
        Me.PayUID.DataPropertyName = "TypeUID"
        Me.PayUID.HeaderText = "PayUID"
        Me.PayUID.Name = "PayUID"
        Me.PayUID.Visible = False
        'PayType
        Me.PayType.DataPropertyName = "Description"
        Me.PayType.HeaderText = "Payment Type"
        Me.PayType.Name = "PayType"
        Me.PayType.Width = 200
        'Business
        Me.Business.Checked = True
        Me.Business.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.Business.CheckValue = Nothing
        Me.Business.DataPropertyName = "Business"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Business.DefaultCellStyle = DataGridViewCellStyle19
        Me.Business.HeaderText = "Business"
        Me.Business.Name = "Business"
        Me.Business.Width = 60
        'TaxDed
        Me.TaxDed.Checked = True
        Me.TaxDed.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.TaxDed.CheckValue = Nothing
        Me.TaxDed.DataPropertyName = "TaxDed"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TaxDed.DefaultCellStyle = DataGridViewCellStyle20
        Me.TaxDed.HeaderText = "Tax Ded"
        Me.TaxDed.Name = "TaxDed"
        Me.TaxDed.Width = 54
        'txtKeyWord
        Me.txtKeyWord.BackColor = System.Drawing.Color.White
        Me.txtKeyWord.Border.Class = "TextBoxBorder"
        Me.txtKeyWord.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtKeyWord.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKeyWord.DisabledBackColor = System.Drawing.Color.White
        Me.txtKeyWord.ForeColor = System.Drawing.Color.Black
        Me.txtKeyWord.Location = New System.Drawing.Point(14, 305)
        Me.txtKeyWord.Name = "txtKeyWord"
        Me.txtKeyWord.PreventEnterBeep = True
        Me.txtKeyWord.Size = New System.Drawing.Size(113, 22)
        Me.txtKeyWord.TabIndex = 0
        'cmdSaveCat
        Me.cmdSaveCat.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSaveCat.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdSaveCat.Location = New System.Drawing.Point(540, 344)
        Me.cmdSaveCat.Name = "cmdSaveCat"
        Me.cmdSaveCat.Size = New System.Drawing.Size(75, 28)
        Me.cmdSaveCat.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdSaveCat, New DevComponents.DotNetBar.SuperTooltipInfo("", "", vbCrLf & "Click to save new/edited import rule", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdSaveCat.Symbol = ChrW(&HF019)
        Me.cmdSaveCat.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdSaveCat.TabIndex = 44
        Me.cmdSaveCat.TabStop = False
        Me.cmdSaveCat.Text = "Save"
        'cmdDeleteCat
        Me.cmdDeleteCat.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdDeleteCat.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdDeleteCat.Location = New System.Drawing.Point(458, 344)
        Me.cmdDeleteCat.Name = "cmdDeleteCat"
        Me.cmdDeleteCat.Size = New System.Drawing.Size(75, 28)
        Me.cmdDeleteCat.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdDeleteCat, New DevComponents.DotNetBar.SuperTooltipInfo("", "", vbCrLf & "Click to delete selected import rule", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdDeleteCat.Symbol = ChrW(&HF014)
        Me.cmdDeleteCat.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdDeleteCat.TabIndex = 43
        Me.cmdDeleteCat.TabStop = False
        Me.cmdDeleteCat.Text = "Delete"
        'cmdAddCat
        Me.cmdAddCat.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdAddCat.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdAddCat.Location = New System.Drawing.Point(376, 344)
        Me.cmdAddCat.Name = "cmdAddCat"
        Me.cmdAddCat.Size = New System.Drawing.Size(75, 28)
        Me.cmdAddCat.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdAddCat, New DevComponents.DotNetBar.SuperTooltipInfo("", "", vbCrLf & "Click to add a new import rule", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdAddCat.Symbol = ChrW(&HF055)
        Me.cmdAddCat.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdAddCat.TabIndex = 42
        Me.cmdAddCat.TabStop = False
        Me.cmdAddCat.Text = "New"
        'cmdClose
        Me.cmdClose.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdClose.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdClose.Location = New System.Drawing.Point(622, 344)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 28)
        Me.cmdClose.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.SuperTooltip1.SetSuperTooltip(Me.cmdClose, New DevComponents.DotNetBar.SuperTooltipInfo("", "", vbCrLf & "Click to close Import Mapping form", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray, False, False, New System.Drawing.Size(0, 0)))
        Me.cmdClose.Symbol = ChrW(&HF00D)
        Me.cmdClose.SymbolColor = System.Drawing.Color.SteelBlue
        Me.cmdClose.TabIndex = 77
        Me.cmdClose.TabStop = False
        Me.cmdClose.Text = "Close"
        'LabelX1
        Me.LabelX1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.ForeColor = System.Drawing.Color.Black
        Me.LabelX1.Location = New System.Drawing.Point(14, 280)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(75, 23)
        Me.LabelX1.TabIndex = 78
        Me.LabelX1.Text = "Key Word:"
        'LabelX2
        Me.LabelX2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.ForeColor = System.Drawing.Color.Black
        Me.LabelX2.Location = New System.Drawing.Point(139, 280)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(75, 23)
        Me.LabelX2.TabIndex = 79
        Me.LabelX2.Text = "Category:"
        'LabelX3
        Me.LabelX3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.ForeColor = System.Drawing.Color.Black
        Me.LabelX3.Location = New System.Drawing.Point(306, 280)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(75, 23)
        Me.LabelX3.TabIndex = 80
        Me.LabelX3.Text = "Payment Type:"
        'SuperTooltip1
        Me.SuperTooltip1.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", My.Resources.Resources.info32, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray, False, False, New System.Drawing.Size(0, 0))
        Me.SuperTooltip1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        'chkBusiness
        Me.chkBusiness.BackColor = System.Drawing.Color.Transparent
        Me.chkBusiness.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkBusiness.Location = New System.Drawing.Point(516, 305)
        Me.chkBusiness.Name = "chkBusiness"
        Me.chkBusiness.Size = New System.Drawing.Size(80, 23)
        Me.chkBusiness.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.chkBusiness.TabIndex = 3
        Me.chkBusiness.Text = "Business"
        'chkTaxDed
        Me.chkTaxDed.BackColor = System.Drawing.Color.Transparent
        Me.chkTaxDed.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkTaxDed.Location = New System.Drawing.Point(602, 305)
        Me.chkTaxDed.Name = "chkTaxDed"
        Me.chkTaxDed.Size = New System.Drawing.Size(80, 23)
        Me.chkTaxDed.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.chkTaxDed.TabIndex = 4
        Me.chkTaxDed.Text = "Tax Ded"
        'frmKeyWords
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(710, 382)
        Me.Controls.Add(Me.chkTaxDed)
        Me.Controls.Add(Me.chkBusiness)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdSaveCat)
        Me.Controls.Add(Me.cmdDeleteCat)
        Me.Controls.Add(Me.cmdAddCat)
        Me.Controls.Add(Me.txtKeyWord)
        Me.Controls.Add(Me.DataGrid)
        Me.Controls.Add(Me.cboPay)
        Me.Controls.Add(Me.cboCat)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmKeyWords"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import Mapping"
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cboCat As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents cboPay As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents DataGrid As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents txtKeyWord As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents cmdSaveCat As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdDeleteCat As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdAddCat As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdClose As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents chkBusiness As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkTaxDed As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents KeyWord As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Category As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CatUID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayUID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Business As DevComponents.DotNetBar.Controls.DataGridViewCheckBoxXColumn
    Friend WithEvents TaxDed As DevComponents.DotNetBar.Controls.DataGridViewCheckBoxXColumn
End Class
