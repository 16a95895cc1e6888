' Stand-in for DevComponents DotNetBar (not served by any registry): the suite's controls as
' small subclasses of the matching Windows Forms controls, with the members the project calls.
Namespace DevComponents.DotNetBar
    ''' <summary>
    ''' A button; with SubItems, a click on its right edge drops down its check box items.
    ''' </summary>
    Public Class ButtonX
        Inherits Button
        Private ReadOnly oItems As New BaseItem
        Private cSymbolColor As Color = Color.Empty
        Private bOnArrow As Boolean
        ''' <summary>
        ''' ColorTable, Shape and Style are only stored; the suite's ButtonX paints itself by them,
        ''' while here the standard Windows Forms button look is kept.
        ''' </summary>
        Public Property ColorTable As eButtonColor
        Public Property Shape As RoundRectangleShapeDescriptor
        Public Property Style As eDotNetBarStyle
        ''' <summary>
        ''' Symbol is never drawn here, unlike the suite, which shows it as a glyph on the button;
        ''' SymbolColor instead fills a thin bar at the left edge.
        ''' </summary>
        Public Property Symbol As String = ""
        ''' <summary>
        ''' Tooltip is only stored, so no tooltip appears on hover as it does in the suite.
        ''' </summary>
        Public Property Tooltip As String = ""

        Public ReadOnly Property SubItems As SubItemsCollection
            Get
                Return oItems.SubItems
            End Get
        End Property

        Public Property SymbolColor As Color
            Get
                Return cSymbolColor
            End Get
            Set(ByVal value As Color)
                cSymbolColor = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            bOnArrow = SubItems.Count > 0 AndAlso e.X >= Width - 16
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If bOnArrow Then
                bOnArrow = False
                ShowDropDown()
            Else
                MyBase.OnClick(e)
            End If
        End Sub

        Private Sub ShowDropDown()
            Dim menu As New ContextMenuStrip
            For Each item As BaseItem In SubItems
                Dim chk = TryCast(item, CheckBoxItem)
                Dim mi As New ToolStripMenuItem(item.Text)
                If chk IsNot Nothing Then
                    mi.Checked = chk.Checked
                    AddHandler mi.Click, Sub() chk.Checked = (chk.CheckBoxStyle = eCheckBoxStyle.RadioButton OrElse Not chk.Checked)
                End If
                menu.Items.Add(mi)
            Next
            menu.Show(Me, New Point(0, Height))
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not cSymbolColor.IsEmpty Then
                Using br As New SolidBrush(cSymbolColor)
                    e.Graphics.FillRectangle(br, 3, 3, 5, Height - 6)
                End Using
            End If
            If SubItems.Count > 0 Then
                e.Graphics.FillPolygon(Brushes.Black, New Point() {New Point(Width - 13, Height \ 2 - 2), New Point(Width - 5, Height \ 2 - 2), New Point(Width - 9, Height \ 2 + 2)})
            End If
        End Sub
    End Class

    Public Class LabelX
        Inherits Label
        Public Property BackgroundStyle As New ElementStyle
        ''' <summary>
        ''' WordWrap is only stored here; the suite's LabelX wraps long text when it is set.
        ''' </summary>
        Public Property WordWrap As Boolean

        Public Property TextAlignment As StringAlignment
            Get
                Return If(TextAlign = ContentAlignment.MiddleRight, StringAlignment.Far, If(TextAlign = ContentAlignment.MiddleCenter, StringAlignment.Center, StringAlignment.Near))
            End Get
            Set(ByVal value As StringAlignment)
                TextAlign = If(value = StringAlignment.Far, ContentAlignment.MiddleRight, If(value = StringAlignment.Center, ContentAlignment.MiddleCenter, ContentAlignment.MiddleLeft))
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A panel that shows its Text, placed by Style.Alignment.
    ''' </summary>
    Public Class PanelEx
        Inherits Panel
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        ''' <summary>
        ''' Only Style's two alignments are used; its colours and border, which the suite's PanelEx
        ''' paints, are ignored.
        ''' </summary>
        Public Property Style As New ItemStyleSimple

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using sf As New StringFormat With {.Alignment = Style.Alignment, .LineAlignment = Style.LineAlignment}, br As New SolidBrush(ForeColor)
                e.Graphics.DrawString(Text, Font, br, ClientRectangle, sf)
            End Using
        End Sub
    End Class

    Public Class Bar
        Inherits Panel
        Implements ISupportInitialize
        Private ReadOnly oItems As New BaseItem
        Public Property AntiAlias As Boolean
        Public Property BarType As eBarType
        Public Property CanMove As Boolean
        Public Property Stretch As Boolean
        Public Property Style As eDotNetBarStyle

        Public ReadOnly Property Items As SubItemsCollection
            Get
                Return oItems.SubItems
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls
    ''' <summary>
    ''' A check box; in radio style a click checks it and unchecks the other radio-style boxes of
    ''' its container.
    ''' </summary>
    Public Class CheckBoxX
        Inherits CheckBox
        Private eStyle As eCheckBoxStyle
        Public Property BackgroundStyle As New ElementStyle
        Public Property CheckValue As Object
        Public Property Style As eDotNetBarStyle

        Public Property CheckBoxStyle As eCheckBoxStyle
            Get
                Return eStyle
            End Get
            Set(ByVal value As eCheckBoxStyle)
                eStyle = value
                AutoCheck = (value <> eCheckBoxStyle.RadioButton)
            End Set
        End Property

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If eStyle = eCheckBoxStyle.RadioButton Then Checked = True
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            If Checked AndAlso eStyle = eCheckBoxStyle.RadioButton AndAlso Parent IsNot Nothing Then
                For Each ctl As Control In Parent.Controls
                    Dim chk = TryCast(ctl, CheckBoxX)
                    If chk IsNot Nothing AndAlso chk IsNot Me AndAlso chk.CheckBoxStyle = eCheckBoxStyle.RadioButton Then chk.Checked = False
                Next
            End If
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class

    ''' <summary>
    ''' An on/off switch: a click toggles Value and raises ValueChanged.
    ''' </summary>
    Public Class SwitchButton
        Inherits Control
        Private bValue As Boolean
        Public Event ValueChanged As EventHandler
        Public Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
        Public Property OnText As String = "ON"
        Public Property OffText As String = "OFF"
        Public Property OnBackColor As Color = Color.LightGreen
        Public Property OffBackColor As Color = Color.LightGray
        Public Property OnTextColor As Color = Color.Black
        Public Property OffTextColor As Color = Color.Black
        Public Property SwitchBackColor As Color
        Public Property ReadOnlyMarkerColor As Color

        Public Property Value As Boolean
            Get
                Return bValue
            End Get
            Set(ByVal value As Boolean)
                If value <> bValue Then
                    bValue = value
                    Invalidate()
                    RaiseEvent ValueChanged(Me, EventArgs.Empty)
                End If
            End Set
        End Property

        Public Property ValueObject As Object
            Get
                Return If(bValue, "Y", "N")
            End Get
            Set(ByVal value As Object)
                Me.Value = Object.Equals(value, "Y")
            End Set
        End Property

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            If Enabled Then Value = Not Value
        End Sub

        Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
            MyBase.OnEnabledChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim cBack As Color = If(bValue, OnBackColor, OffBackColor)
            If Not Enabled Then cBack = SystemColors.Control
            Using br As New SolidBrush(cBack), brText As New SolidBrush(If(bValue, OnTextColor, OffTextColor)), sf As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                e.Graphics.FillRectangle(br, ClientRectangle)
                e.Graphics.DrawString(If(bValue, OnText, OffText), Font, brText, ClientRectangle, sf)
            End Using
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, Color.Gray, ButtonBorderStyle.Solid)
        End Sub
    End Class

    ''' <summary>
    ''' A text box whose ButtonCustom and ButtonCustom2, when Visible, are small buttons at its
    ''' right edge raising ButtonCustomClick and ButtonCustom2Click.
    ''' </summary>
    Public Class TextBoxX
        Inherits TextBox
        Public Event ButtonCustomClick As EventHandler
        Public Event ButtonCustom2Click As EventHandler
        Public ReadOnly Property ButtonCustom As InputButtonSettings
        Public ReadOnly Property ButtonCustom2 As InputButtonSettings
        Public Property Border As New ElementStyle
        Public Property DisabledBackColor As Color
        ''' <summary>
        ''' PreventEnterBeep is only stored, so Enter in a single-line box still beeps as in a plain
        ''' TextBox, where the suite would suppress it.
        ''' </summary>
        Public Property PreventEnterBeep As Boolean
        ''' <summary>
        ''' WatermarkText is never drawn here, unlike the suite, which shows it greyed in the empty
        ''' box; WatermarkBehavior is likewise ignored.
        ''' </summary>
        Public Property WatermarkBehavior As eWatermarkBehavior
        Public Property WatermarkText As String = ""

        Public Sub New()
            ButtonCustom2 = New InputButtonSettings(Me, "Go", Sub() RaiseEvent ButtonCustom2Click(Me, EventArgs.Empty))
            ButtonCustom = New InputButtonSettings(Me, "...", Sub() RaiseEvent ButtonCustomClick(Me, EventArgs.Empty))
        End Sub
    End Class

    Public Class ComboBoxEx
        Inherits ComboBox
        Public Property Style As eDotNetBarStyle

        ''' <summary>
        ''' An owner-drawn list shows each item's text as the box does, the selected one highlighted.
        ''' </summary>
        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class DataGridViewX
        Inherits DataGridView
        Public Property UseCustomBackgroundColor As Boolean
    End Class

    Public Class DataGridViewCheckBoxXColumn
        Inherits DataGridViewCheckBoxColumn
        Public Property Checked As Boolean
        Public Property CheckState As CheckState
        Public Property CheckValue As Object
    End Class

    Public Class ProgressBarX
        Inherits ProgressBar
        Public Property BackgroundStyle As New ElementStyle
    End Class

    Public Class ReflectionLabel
        Inherits Label
        Public Property BackgroundStyle As New ElementStyle

        ''' <summary>
        ''' The suite renders the text's markup; here it shows as plain text without its tags.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            TextRenderer.DrawText(e.Graphics, System.Text.RegularExpressions.Regex.Replace(Text, "<[^>]*>", ""), Font, ClientRectangle, ForeColor, TextFormatFlags.Left)
        End Sub
    End Class

    ''' <summary>
    ''' A plain PictureBox: the reflection the suite draws below the image is not shown, and
    ''' BackgroundStyle is ignored.
    ''' </summary>
    Public Class ReflectionImage
        Inherits PictureBox
        Public Property BackgroundStyle As New ElementStyle
    End Class

    ''' <summary>
    ''' A plain GroupBox: Style and its mouse-over and mouse-down variants, which the suite's
    ''' GroupPanel paints by, are only stored.
    ''' </summary>
    Public Class GroupPanel
        Inherits GroupBox
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public Property Style As New ElementStyle
        Public Property StyleMouseDown As New ElementStyle
        Public Property StyleMouseOver As New ElementStyle
    End Class
End Namespace

Namespace DevComponents.DotNetBar
    ''' <summary>
    ''' Settings of an input control's button; on a TextBoxX it drives a real button.
    ''' </summary>
    Public Class InputButtonSettings
        Private ReadOnly btn As Button
        Private bVisible As Boolean
        Public Property Image As Image
        Public Property Symbol As String = ""
        Public Property SymbolColor As Color
        ''' <summary>
        ''' Image, Symbol, SymbolColor and Shortcut are only stored; the suite's input buttons show
        ''' the image or symbol and respond to the shortcut key.
        ''' </summary>
        Public Property Shortcut As eShortcut

        Public Sub New()
        End Sub

        Public Sub New(ByVal owner As Control, ByVal sText As String, ByVal onClick As Action)
            btn = New Button With {.Text = sText, .Dock = DockStyle.Right, .Width = 24, .Visible = False, .Cursor = Cursors.Default}
            AddHandler btn.Click, Sub() onClick()
            ' the caption is drawn here too, as the box is lower than a button's own text area
            AddHandler btn.Paint, Sub(sender, e) TextRenderer.DrawText(e.Graphics, sText, btn.Font, btn.ClientRectangle, btn.ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            owner.Controls.Add(btn)
        End Sub

        Public Property Visible As Boolean
            Get
                Return bVisible
            End Get
            Set(ByVal value As Boolean)
                bVisible = value
                If btn IsNot Nothing Then btn.Visible = value
            End Set
        End Property
    End Class
End Namespace
