' Stand-in for the DotNetBar control library (DevComponents.DotNetBar), which no package registry
' serves. It holds only the members that this program's designer files set, written from those
' callers. The tab control works: a header strip with one button per tab selects the tab, shows its
' panel and raises the tab's Click. Properties that only change looks are kept and do nothing.
Imports System.ComponentModel

Public Enum eSuperTabStyle
    [Default]
End Enum

Public Enum eDotNetBarStyle
    StyleManagerControlled
    OfficeXP
End Enum

Public Enum eColorSchemePart
    PanelBackground
    PanelBackground2
    PanelBorder
    PanelText
End Enum

Public Enum eBorderType
    SingleLine
End Enum

Public Enum eButtonColor
    Office2007WithBackground
End Enum

Public Class BaseItem
    Public Property Name As String = ""
    Public Property Text As String = ""
    Public Event Click As EventHandler

    Friend Sub RaiseClick()
        RaiseEvent Click(Me, EventArgs.Empty)
    End Sub
End Class

Public Class SuperTabItem
    Inherits BaseItem
    Public Property AttachedControl As Control
    Public Property Image As Image
    Public Property GlobalItem As Boolean
End Class

Public Class SuperTabControlBox
    Inherits BaseItem
    Public ReadOnly Property CloseBox As New BaseItem
    Public ReadOnly Property MenuBox As New BaseItem
    Public ReadOnly Property SubItems As New List(Of BaseItem)
End Class

Public Class SuperTabControlPanel
    Inherits Panel
    Public Property TabItem As SuperTabItem
    Public Property CanvasColor As Color
    Public Property ColorSchemeStyle As eDotNetBarStyle
End Class

Public Class SuperTabControl
    Inherits Panel
    Implements ISupportInitialize

    Private ReadOnly header As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
    Private selected As Integer
    Public ReadOnly Property Tabs As New List(Of BaseItem)
    Public ReadOnly Property ControlBox As New SuperTabControlBox
    Public Property TabFont As Font
    Public Property SelectedTabFont As Font
    Public Property ReorderTabsEnabled As Boolean
    Public Property TabStyle As eSuperTabStyle

    Public Property SelectedTabIndex As Integer
        Get
            Return selected
        End Get
        Set(value As Integer)
            selected = value
            ShowSelectedTab()
        End Set
    End Property

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    ' The designer has set the tabs by now: each gets its header button.
    Public Sub EndInit() Implements ISupportInitialize.EndInit
        ' Header buttons are made only here, once, so a tab added to Tabs afterwards gets no
        ' button. The DotNetBar control also shows tabs that are added at run time.
        For Each tab As SuperTabItem In Tabs
            Dim button As New ToolStripButton(tab.Text, tab.Image)
            AddHandler button.Click, Sub()
                                         SelectedTabIndex = Tabs.IndexOf(tab)
                                         tab.RaiseClick()
                                     End Sub
            header.Items.Add(button)
        Next
        Controls.Add(header)
        ShowSelectedTab()
    End Sub

    Private Sub ShowSelectedTab()
        For i = 0 To Tabs.Count - 1
            Dim tab As SuperTabItem = Tabs(i)
            If tab.AttachedControl IsNot Nothing Then tab.AttachedControl.Visible = (i = selected)
            If i < header.Items.Count Then
                Dim button As ToolStripButton = header.Items(i)
                button.Checked = (i = selected)
                button.Font = If(i = selected, SelectedTabFont, TabFont)
            End If
        Next
    End Sub
End Class

Public Class PanelEx
    Inherits Panel
    Public Property CanvasColor As Color
    Public Property ColorSchemeStyle As eDotNetBarStyle
    Public Property DisabledBackColor As Color
    Public ReadOnly Property Style As New PanelStyle
End Class

Public Class PanelStyle
    Public Property Alignment As StringAlignment
    Public Property Border As eBorderType
    Public Property GradientAngle As Integer
    Public ReadOnly Property BackColor1 As New SchemeColor
    Public ReadOnly Property BackColor2 As New SchemeColor
    Public ReadOnly Property BorderColor As New SchemeColor
    Public ReadOnly Property ForeColor As New SchemeColor
End Class

Public Class SchemeColor
    Public Property ColorSchemePart As eColorSchemePart
End Class

Public Class ButtonX
    Inherits Button
    Public Property ColorTable As eButtonColor
    Public Property Style As eDotNetBarStyle
    Public Property SymbolColor As Color
    Public Property SymbolSize As Single
    Public Property TextColor As Color
End Class
