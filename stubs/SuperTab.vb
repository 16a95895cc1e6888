' Stand-in for DevComponents DotNetBar (not served by any registry): a tab control whose strip
' shows the Tabs' Text; a click on one shows its AttachedControl.
Namespace DevComponents.DotNetBar
    Public Class SuperTabItem
        Inherits BaseItem
        Public Property AttachedControl As Control
        Public Property FixedTabSize As Size
        Public Property Image As Image
        Public Property ImageAlignment As ImageAlignment
        ''' <summary>
        ''' Image, Symbol and their settings are only stored; the tab buttons here show text alone,
        ''' while the suite draws them on the tab.
        ''' </summary>
        Public Property Symbol As String = ""
        Public Property SymbolColor As Color
        Public Property SymbolSize As Single
        Public Property TextAlignment As eItemAlignment
    End Class

    Public Class SuperTabControlPanel
        Inherits Panel
        Private oTab As SuperTabItem
        Public Property PanelColor As Rendering.SuperTabPanelColorTable

        Public Property TabItem As SuperTabItem
            Get
                Return oTab
            End Get
            Set(ByVal value As SuperTabItem)
                oTab = value
                If value IsNot Nothing Then value.AttachedControl = Me
                Dim tc = TryCast(Parent, SuperTabControl)
                If tc IsNot Nothing Then tc.ShowSelected()
            End Set
        End Property
    End Class

    Public Class SuperTabStripSelectedTabChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property OldValue As BaseItem
        Public ReadOnly Property NewValue As BaseItem

        Public Sub New(ByVal oldItem As BaseItem, ByVal newItem As BaseItem)
            OldValue = oldItem
            NewValue = newItem
        End Sub
    End Class

    Public Class SuperTabControlBox
        Inherits BaseItem
        Public ReadOnly Property CloseBox As New BaseItem
        Public ReadOnly Property MenuBox As New BaseItem
    End Class

    Public Class SuperTabsCollection
        Inherits SubItemsCollection
        Private ReadOnly tcOwner As SuperTabControl

        Public Sub New(ByVal owner As SuperTabControl)
            MyBase.New(Nothing)
            tcOwner = owner
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BaseItem)
            MyBase.InsertItem(index, item)
            tcOwner.TabsChanged()
        End Sub
    End Class

    Public Class SuperTabControl
        Inherits Panel
        Implements ISupportInitialize
        Private ReadOnly pnlStrip As New FlowLayoutPanel With {.Dock = DockStyle.Left, .Width = 60}
        Private oSelected As SuperTabItem
        Private iPending As Integer = -1
        Private eAlignment As eTabStripAlignment = eTabStripAlignment.Top
        Public Event SelectedTabChanged As EventHandler(Of SuperTabStripSelectedTabChangedEventArgs)
        Public ReadOnly Property Tabs As SuperTabsCollection
        ''' <summary>
        ''' ControlBox and ReorderTabsEnabled are only stored: no close or menu box is drawn and
        ''' tabs cannot be dragged to a new place, as the suite allows.
        ''' </summary>
        Public ReadOnly Property ControlBox As New SuperTabControlBox
        Public Property ReorderTabsEnabled As Boolean
        Public Property SelectedTabFont As Font
        ''' <summary>
        ''' SelectedTabFont and TabFont are ignored; the strip's buttons keep the control's own
        ''' font.
        ''' </summary>
        Public Property TabFont As Font

        Public Sub New()
            Tabs = New SuperTabsCollection(Me)
            TabAlignment = eTabStripAlignment.Top
            Controls.Add(pnlStrip)
        End Sub

        ''' <summary>
        ''' Only Top and Left placements exist here; the suite also places the strip at the bottom
        ''' or right.
        ''' </summary>
        Public Property TabAlignment As eTabStripAlignment
            Get
                Return eAlignment
            End Get
            Set(ByVal value As eTabStripAlignment)
                eAlignment = value
                pnlStrip.Dock = If(value = eTabStripAlignment.Left, DockStyle.Left, DockStyle.Top)
                pnlStrip.FlowDirection = If(value = eTabStripAlignment.Left, FlowDirection.TopDown, FlowDirection.LeftToRight)
                pnlStrip.Height = 28
            End Set
        End Property

        Public Property SelectedTab As SuperTabItem
            Get
                Return oSelected
            End Get
            Set(ByVal value As SuperTabItem)
                If value Is oSelected Then Return
                Dim oOld As SuperTabItem = oSelected
                oSelected = value
                ShowSelected()
                RaiseEvent SelectedTabChanged(Me, New SuperTabStripSelectedTabChangedEventArgs(oOld, value))
            End Set
        End Property

        Public Property SelectedTabIndex As Integer
            Get
                Return If(oSelected Is Nothing, iPending, Tabs.IndexOf(oSelected))
            End Get
            Set(ByVal value As Integer)
                If value >= 0 AndAlso value < Tabs.Count Then
                    SelectedTab = DirectCast(Tabs(value), SuperTabItem)
                Else
                    iPending = value
                End If
            End Set
        End Property

        Friend Sub TabsChanged()
            pnlStrip.Controls.Clear()
            For Each item As BaseItem In Tabs
                Dim tab As SuperTabItem = DirectCast(item, SuperTabItem)
                Dim btn As New Button With {.Text = tab.Text, .Tag = tab, .FlatStyle = FlatStyle.Flat, .Width = 56, .Height = 26, .Margin = New Padding(1)}
                AddHandler btn.Click, Sub() SelectedTab = tab
                pnlStrip.Controls.Add(btn)
            Next
            If oSelected Is Nothing AndAlso iPending >= 0 AndAlso iPending < Tabs.Count Then SelectedTabIndex = iPending
            ShowSelected()
        End Sub

        Friend Sub ShowSelected()
            For Each item As BaseItem In Tabs
                Dim tab As SuperTabItem = DirectCast(item, SuperTabItem)
                If tab.AttachedControl IsNot Nothing Then
                    tab.AttachedControl.Visible = (tab Is oSelected)
                    If tab Is oSelected Then tab.AttachedControl.BringToFront()
                End If
            Next
            For Each btn As Control In pnlStrip.Controls
                btn.Text = DirectCast(btn.Tag, SuperTabItem).Text.Trim
                btn.BackColor = If(btn.Tag Is oSelected, SystemColors.Highlight, SystemColors.Control)
                btn.ForeColor = If(btn.Tag Is oSelected, SystemColors.HighlightText, SystemColors.ControlText)
            Next
        End Sub

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            ' The strip docks before the panels, so it stays last in the collection.
            If e.Control IsNot pnlStrip Then pnlStrip.SendToBack()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
