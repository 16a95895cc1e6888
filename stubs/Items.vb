' Stand-in for DevComponents DotNetBar (not served by any registry): the non-control items
' that bars, buttons and tab strips hold.
Namespace DevComponents.DotNetBar
    Public Interface ICommandSource
        Property CommandParameter As Object
    End Interface

    Public Class BaseItem
        Inherits Component
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property GlobalItem As Boolean
        Public Property Width As Integer
        Public Property Font As Font
        Public Property Parent As BaseItem
        Public ReadOnly Property SubItems As New SubItemsCollection(Me)
        ''' <summary>
        ''' No code here raises Click, whereas the suite raises it when the item is clicked.
        ''' </summary>
        Public Event Click As EventHandler
    End Class

    Public Class SubItemsCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseItem)
        Private ReadOnly oOwner As BaseItem

        Public Sub New(ByVal owner As BaseItem)
            oOwner = owner
        End Sub

        Public Sub AddRange(ByVal items As BaseItem())
            For Each item As BaseItem In items
                Add(item)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BaseItem)
            item.Parent = oOwner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class ButtonItem
        Inherits BaseItem
        Implements ICommandSource
        Public Property CommandParameter As Object Implements ICommandSource.CommandParameter

        Public Sub New(ByVal sName As String, ByVal sText As String)
            Name = sName
            Text = sText
        End Sub
    End Class

    Public Class LabelItem
        Inherits BaseItem
    End Class

    ''' <summary>
    ''' A check box in a button's drop-down; radio style unchecks the other radio items beside it.
    ''' </summary>
    Public Class CheckBoxItem
        Inherits BaseItem
        Private bChecked As Boolean
        Public Property CheckBoxStyle As eCheckBoxStyle

        Public Property Checked As Boolean
            Get
                Return bChecked
            End Get
            Set(ByVal value As Boolean)
                bChecked = value
                If value AndAlso CheckBoxStyle = eCheckBoxStyle.RadioButton AndAlso Parent IsNot Nothing Then
                    For Each item As BaseItem In Parent.SubItems
                        Dim chk = TryCast(item, CheckBoxItem)
                        If chk IsNot Nothing AndAlso chk IsNot Me AndAlso chk.CheckBoxStyle = eCheckBoxStyle.RadioButton Then chk.bChecked = False
                    Next
                End If
            End Set
        End Property

        Public Property CheckState As CheckState
            Get
                Return If(bChecked, CheckState.Checked, CheckState.Unchecked)
            End Get
            Set(ByVal value As CheckState)
                Checked = (value = CheckState.Checked)
            End Set
        End Property
    End Class
End Namespace
