' Declares the designer-generated half of a DevComponents Metro-style window, holding the controls
' it creates as WithEvents fields so that event handlers can attach to them. It also keeps a few
' Boolean flags, two DataViews and a public SQL sort clause as shared form state. The constructor
' builds the controls, and Dispose releases the designer's component container before handing off
' to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtRestore As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Shows the ledger's record count as text.
    ''' </summary>
    Friend WithEvents PanelRecords As DevComponents.DotNetBar.PanelEx
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents PB As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents radCSV As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents radTXT As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkSum As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents radType As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents radCat As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents sbAndOr As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents chkBusiness As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkDeduct As DevComponents.DotNetBar.Controls.CheckBoxX

    Private bIsNew As Boolean = False
    Private bIsNewExp As Boolean = False
    Private bLoad As Boolean = True

#Region "Form"
    Private dvE, dvR As DataView
    Public bNoFilter As Boolean = False
    ''' <summary>
    ''' Orders rows by newest DatePaid first, then by Category and Description alphabetically;
    ''' COLLATE NOCASE makes "food" and "Food" sort together.
    ''' </summary>
    Public sSortBy As String = "ORDER BY DatePaid DESC,Category COLLATE NOCASE ASC, Description COLLATE NOCASE ASC"

    ''' <summary>
    ''' InitializeComponent must run first, or every control field stays Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block guarantees the base form's Dispose still runs if disposing the
        ' container throws.
        Try
            ' When disposing is False, the call comes from the finalizer, so managed components
            ' are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
#End Region

End Class
