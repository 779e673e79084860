' Stand-in for the Telerik RadControls ribbon (namespaces Telerik.WinControls, Telerik.WinControls.UI and
' Telerik.WinControls.Enumerations), which no package registry here serves. It holds only the types and
' members that Form1 uses, and draws the ribbon with plain Windows Forms controls: a title bar with the
' start button and its menu, one tab a command tab, one group a chunk and one button an element.
Namespace Telerik.WinControls
    Public Enum DisplayStyle
        ImageAndText
    End Enum

    Public Enum RadAutoSizeMode
        WrapAroundChildren
    End Enum

    ''' <summary>
    ''' An element of the ribbon: it keeps what the designer sets, and raises Click when the control
    ''' that the ribbon draws for it is clicked.
    ''' </summary>
    Public Class RadItem
        Public Event Click As EventHandler
        Public Property Text As String
        Public Property Image As Image
        Public Property TextImageRelation As TextImageRelation
        Public Property AccessibleDescription As String
        Public Property KeyTip As String
        Public Property ToolTipText As String
        Public Property CanFocus As Boolean
        Public Property [Class] As String
        Public Property AutoSizeMode As RadAutoSizeMode
        Public Property MinSize As Size

        Friend Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace

Namespace Telerik.WinControls.Enumerations
    Public Enum ToggleState
        Off
    End Enum
End Namespace

Namespace Telerik.WinControls.UI
    Public Class RadImageButtonElement
        Inherits RadItem
        Public Property DisplayStyle As DisplayStyle
        Public Property ImageAlignment As ContentAlignment
        Public Property Alignment As ContentAlignment
        Public Property ShowBorder As Boolean
        Public Property ImageIndexClicked As Integer
        Public Property ImageIndexHovered As Integer
    End Class

    Public Class RadMenuItem
        Inherits RadItem
        Public Property HasTwoColumnDropDown As Boolean
        Public Property IsMainMenuItem As Boolean
        Public Property ToggleState As Enumerations.ToggleState
    End Class

    ''' <summary>A group of buttons in a tab.</summary>
    Public Class RadRibbonBarChunk
        Inherits RadItem
        Public ReadOnly Property Items As New List(Of RadItem)
        Public Property Orientation As Orientation
    End Class

    ''' <summary>The header of a tab, and the panel that holds its groups.</summary>
    Public Class TabItem
        Inherits RadItem
        Public ReadOnly Property ContentPanel As New FlowLayoutPanel
        Public Property IsSelected As Boolean
    End Class

    ''' <summary>A tab of the ribbon: its header (Tab) and its groups (Items).</summary>
    Public Class RadRibbonBarCommandTab
        Inherits RadItem
        Public ReadOnly Property Items As New List(Of RadItem)
        Public Property Tab As TabItem
        Public Property ContextualTabGroup As Object
    End Class

    Public Class RadRibbonBar
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property CommandTabs As New List(Of RadRibbonBarCommandTab)
        Public ReadOnly Property StartMenuItems As New List(Of RadItem)
        Public ReadOnly Property RootElement As New RadItem
        Public Property StartButtonImage As Image
        Public Property DisableMouseEvents As Boolean
        Public Property ImageList As ImageList
        Public Property SmallImageList As ImageList
        Public Property QuickAccessToolbarBelowRibbon As Boolean
        Public Property QuickAccessToolBarHeight As Integer

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>
        ''' Draws the ribbon once the designer has set it up; the selected tab comes first.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Dim tabs As New TabControl With {.Dock = DockStyle.Fill}
            For Each commandTab In CommandTabs.OrderBy(Function(c) Not c.Tab.IsSelected)
                Dim page As New TabPage(commandTab.Tab.Text)
                commandTab.Tab.ContentPanel.Dock = DockStyle.Fill
                page.Controls.Add(commandTab.Tab.ContentPanel)
                For Each chunk As RadRibbonBarChunk In commandTab.Items
                    Dim group As New GroupBox With {.Text = chunk.Text, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink}
                    Dim row As New FlowLayoutPanel With {.Location = New Point(3, 16), .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink}
                    For Each element In chunk.Items
                        Dim button As New Button With {.Text = element.Text, .Image = element.Image,
                            .TextImageRelation = element.TextImageRelation, .Size = New Size(72, 48)}
                        AddHandler button.Click, Sub() element.PerformClick()
                        row.Controls.Add(button)
                    Next
                    group.Controls.Add(row)
                    commandTab.Tab.ContentPanel.Controls.Add(group)
                Next
                tabs.TabPages.Add(page)
            Next

            Dim title As New Panel With {.Dock = DockStyle.Top, .Height = 24}
            Dim start As New Button With {.Image = StartButtonImage, .Dock = DockStyle.Left, .Width = 32}
            Dim menu As New ContextMenuStrip
            For Each item In StartMenuItems
                AddHandler menu.Items.Add(item.Text, item.Image).Click, Sub() item.PerformClick()
            Next
            AddHandler start.Click, Sub() menu.Show(start, 0, start.Height)
            title.Controls.Add(New Label With {.Text = Text, .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
            title.Controls.Add(start)
            Controls.Add(tabs)
            Controls.Add(title)
            PassKeyUp(Me)
        End Sub

        ''' <summary>A key released on any part of the ribbon is the ribbon's KeyUp.</summary>
        Private Sub PassKeyUp(parent As Control)
            For Each child As Control In parent.Controls
                AddHandler child.KeyUp, Sub(sender, e) OnKeyUp(e)
                PassKeyUp(child)
            Next
        End Sub
    End Class
End Namespace
