<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim RadRibbonBarCommandTab1 As Telerik.WinControls.UI.RadRibbonBarCommandTab = New Telerik.WinControls.UI.RadRibbonBarCommandTab
        Dim RadRibbonBarCommandTab2 As Telerik.WinControls.UI.RadRibbonBarCommandTab = New Telerik.WinControls.UI.RadRibbonBarCommandTab
        Me.RadRibbonBarChunk1 = New Telerik.WinControls.UI.RadRibbonBarChunk
        Me.RadImageButtonElement3 = New Telerik.WinControls.UI.RadImageButtonElement
        Me.RadImageButtonElement2 = New Telerik.WinControls.UI.RadImageButtonElement
        Me.RadRibbonBarChunk3 = New Telerik.WinControls.UI.RadRibbonBarChunk
        Me.RadImageButtonElement10 = New Telerik.WinControls.UI.RadImageButtonElement
        Me.RadRibbonBarChunk2 = New Telerik.WinControls.UI.RadRibbonBarChunk
        Me.RadImageButtonElement4 = New Telerik.WinControls.UI.RadImageButtonElement
        Me.RadImageButtonElement5 = New Telerik.WinControls.UI.RadImageButtonElement
        Me.RadRibbonBarChunk7 = New Telerik.WinControls.UI.RadRibbonBarChunk
        Me.RadImageButtonElement11 = New Telerik.WinControls.UI.RadImageButtonElement
        Me.RadRibbonBarChunk6 = New Telerik.WinControls.UI.RadRibbonBarChunk
        Me.RadImageButtonElement9 = New Telerik.WinControls.UI.RadImageButtonElement
        Me.TabItem1 = New Telerik.WinControls.UI.TabItem
        Me.RadRibbonBarChunk4 = New Telerik.WinControls.UI.RadRibbonBarChunk
        Me.RadImageButtonElement8 = New Telerik.WinControls.UI.RadImageButtonElement
        Me.RadRibbonBarChunk5 = New Telerik.WinControls.UI.RadRibbonBarChunk
        Me.RadImageButtonElement6 = New Telerik.WinControls.UI.RadImageButtonElement
        Me.RadImageButtonElement7 = New Telerik.WinControls.UI.RadImageButtonElement
        Me.TabItem2 = New Telerik.WinControls.UI.TabItem
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.RadRibbonBar1 = New Telerik.WinControls.UI.RadRibbonBar
        Me.RadMenuItem3 = New Telerik.WinControls.UI.RadMenuItem
        Me.RadMenuItem5 = New Telerik.WinControls.UI.RadMenuItem
        Me.RadMenuItem1 = New Telerik.WinControls.UI.RadMenuItem
        Me.RadMenuItem2 = New Telerik.WinControls.UI.RadMenuItem
        Me.RadImageButtonElement1 = New Telerik.WinControls.UI.RadImageButtonElement
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        CType(Me.RadRibbonBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RadRibbonBarChunk1
        '
        Me.RadRibbonBarChunk1.AccessibleDescription = ""
        Me.RadRibbonBarChunk1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadImageButtonElement3, Me.RadImageButtonElement2})
        Me.RadRibbonBarChunk1.KeyTip = ""
        Me.RadRibbonBarChunk1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RadRibbonBarChunk1.Text = "Input"
        Me.RadRibbonBarChunk1.ToolTipText = Nothing
        '
        'RadImageButtonElement3
        '
        Me.RadImageButtonElement3.AccessibleDescription = ""
        Me.RadImageButtonElement3.CanFocus = True
        Me.RadImageButtonElement3.Class = "RibbonBarButtonElement"
        Me.RadImageButtonElement3.DisplayStyle = Telerik.WinControls.DisplayStyle.ImageAndText
        Me.RadImageButtonElement3.Image = CType(resources.GetObject("RadImageButtonElement3.Image"), System.Drawing.Image)
        Me.RadImageButtonElement3.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadImageButtonElement3.KeyTip = "1"
        Me.RadImageButtonElement3.ShowBorder = True
        Me.RadImageButtonElement3.Text = "Import Code"
        Me.RadImageButtonElement3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RadImageButtonElement3.ToolTipText = Nothing
        '
        'RadImageButtonElement2
        '
        Me.RadImageButtonElement2.AccessibleDescription = ""
        Me.RadImageButtonElement2.CanFocus = True
        Me.RadImageButtonElement2.Class = "RibbonBarButtonElement"
        Me.RadImageButtonElement2.DisplayStyle = Telerik.WinControls.DisplayStyle.ImageAndText
        Me.RadImageButtonElement2.Image = CType(resources.GetObject("RadImageButtonElement2.Image"), System.Drawing.Image)
        Me.RadImageButtonElement2.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadImageButtonElement2.KeyTip = "2"
        Me.RadImageButtonElement2.ShowBorder = True
        Me.RadImageButtonElement2.Text = "Paste Code"
        Me.RadImageButtonElement2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RadImageButtonElement2.ToolTipText = Nothing
        '
        'RadRibbonBarChunk3
        '
        Me.RadRibbonBarChunk3.AccessibleDescription = ""
        Me.RadRibbonBarChunk3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadImageButtonElement10})
        Me.RadRibbonBarChunk3.KeyTip = ""
        Me.RadRibbonBarChunk3.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RadRibbonBarChunk3.Text = "Process"
        Me.RadRibbonBarChunk3.ToolTipText = Nothing
        '
        'RadImageButtonElement10
        '
        Me.RadImageButtonElement10.AccessibleDescription = ""
        Me.RadImageButtonElement10.CanFocus = True
        Me.RadImageButtonElement10.Class = "RibbonBarButtonElement"
        Me.RadImageButtonElement10.DisplayStyle = Telerik.WinControls.DisplayStyle.ImageAndText
        Me.RadImageButtonElement10.Image = CType(resources.GetObject("RadImageButtonElement10.Image"), System.Drawing.Image)
        Me.RadImageButtonElement10.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadImageButtonElement10.KeyTip = ""
        Me.RadImageButtonElement10.ShowBorder = True
        Me.RadImageButtonElement10.Text = "Extract"
        Me.RadImageButtonElement10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RadImageButtonElement10.ToolTipText = Nothing
        '
        'RadRibbonBarChunk2
        '
        Me.RadRibbonBarChunk2.AccessibleDescription = ""
        Me.RadRibbonBarChunk2.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadImageButtonElement4, Me.RadImageButtonElement5})
        Me.RadRibbonBarChunk2.KeyTip = ""
        Me.RadRibbonBarChunk2.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RadRibbonBarChunk2.Text = "Output"
        Me.RadRibbonBarChunk2.ToolTipText = Nothing
        '
        'RadImageButtonElement4
        '
        Me.RadImageButtonElement4.AccessibleDescription = ""
        Me.RadImageButtonElement4.CanFocus = True
        Me.RadImageButtonElement4.Class = "RibbonBarButtonElement"
        Me.RadImageButtonElement4.DisplayStyle = Telerik.WinControls.DisplayStyle.ImageAndText
        Me.RadImageButtonElement4.Image = CType(resources.GetObject("RadImageButtonElement4.Image"), System.Drawing.Image)
        Me.RadImageButtonElement4.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadImageButtonElement4.KeyTip = "4"
        Me.RadImageButtonElement4.ShowBorder = True
        Me.RadImageButtonElement4.Text = "Copy"
        Me.RadImageButtonElement4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RadImageButtonElement4.ToolTipText = Nothing
        '
        'RadImageButtonElement5
        '
        Me.RadImageButtonElement5.AccessibleDescription = ""
        Me.RadImageButtonElement5.CanFocus = True
        Me.RadImageButtonElement5.Class = "RibbonBarButtonElement"
        Me.RadImageButtonElement5.DisplayStyle = Telerik.WinControls.DisplayStyle.ImageAndText
        Me.RadImageButtonElement5.Image = CType(resources.GetObject("RadImageButtonElement5.Image"), System.Drawing.Image)
        Me.RadImageButtonElement5.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadImageButtonElement5.KeyTip = "5"
        Me.RadImageButtonElement5.ShowBorder = True
        Me.RadImageButtonElement5.Text = "Save"
        Me.RadImageButtonElement5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RadImageButtonElement5.ToolTipText = Nothing
        '
        'RadRibbonBarChunk7
        '
        Me.RadRibbonBarChunk7.AccessibleDescription = ""
        Me.RadRibbonBarChunk7.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadImageButtonElement11})
        Me.RadRibbonBarChunk7.KeyTip = ""
        Me.RadRibbonBarChunk7.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RadRibbonBarChunk7.Text = "Cycle"
        Me.RadRibbonBarChunk7.ToolTipText = Nothing
        '
        'RadImageButtonElement11
        '
        Me.RadImageButtonElement11.AccessibleDescription = ""
        Me.RadImageButtonElement11.CanFocus = True
        Me.RadImageButtonElement11.Class = "RibbonBarButtonElement"
        Me.RadImageButtonElement11.DisplayStyle = Telerik.WinControls.DisplayStyle.ImageAndText
        Me.RadImageButtonElement11.Image = CType(resources.GetObject("RadImageButtonElement11.Image"), System.Drawing.Image)
        Me.RadImageButtonElement11.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadImageButtonElement11.KeyTip = ""
        Me.RadImageButtonElement11.ShowBorder = True
        Me.RadImageButtonElement11.Text = "Start Over"
        Me.RadImageButtonElement11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RadImageButtonElement11.ToolTipText = Nothing
        '
        'RadRibbonBarChunk6
        '
        Me.RadRibbonBarChunk6.AccessibleDescription = ""
        Me.RadRibbonBarChunk6.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadImageButtonElement9})
        Me.RadRibbonBarChunk6.KeyTip = ""
        Me.RadRibbonBarChunk6.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RadRibbonBarChunk6.Text = "Finish"
        Me.RadRibbonBarChunk6.ToolTipText = Nothing
        '
        'RadImageButtonElement9
        '
        Me.RadImageButtonElement9.AccessibleDescription = ""
        Me.RadImageButtonElement9.Alignment = System.Drawing.ContentAlignment.TopCenter
        Me.RadImageButtonElement9.CanFocus = True
        Me.RadImageButtonElement9.Class = "RibbonBarButtonElement"
        Me.RadImageButtonElement9.DisplayStyle = Telerik.WinControls.DisplayStyle.ImageAndText
        Me.RadImageButtonElement9.Image = CType(resources.GetObject("RadImageButtonElement9.Image"), System.Drawing.Image)
        Me.RadImageButtonElement9.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadImageButtonElement9.KeyTip = ""
        Me.RadImageButtonElement9.ShowBorder = True
        Me.RadImageButtonElement9.Text = "Exit"
        Me.RadImageButtonElement9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RadImageButtonElement9.ToolTipText = Nothing
        '
        'TabItem1
        '
        Me.TabItem1.AccessibleDescription = ""
        Me.TabItem1.CanFocus = True
        Me.TabItem1.Class = "TabItem"
        '
        '
        '
        Me.TabItem1.ContentPanel.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TabItem1.ContentPanel.Location = New System.Drawing.Point(0, 0)
        Me.TabItem1.ContentPanel.Name = ""
        Me.TabItem1.ContentPanel.TabIndex = 0
        Me.TabItem1.IsSelected = True
        Me.TabItem1.KeyTip = ""
        Me.TabItem1.Text = "Functions"
        Me.TabItem1.ToolTipText = Nothing
        '
        'RadRibbonBarChunk4
        '
        Me.RadRibbonBarChunk4.AccessibleDescription = ""
        Me.RadRibbonBarChunk4.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadImageButtonElement8})
        Me.RadRibbonBarChunk4.KeyTip = ""
        Me.RadRibbonBarChunk4.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RadRibbonBarChunk4.Text = "Help"
        Me.RadRibbonBarChunk4.ToolTipText = Nothing
        '
        'RadImageButtonElement8
        '
        Me.RadImageButtonElement8.AccessibleDescription = ""
        Me.RadImageButtonElement8.CanFocus = True
        Me.RadImageButtonElement8.Class = "RibbonBarButtonElement"
        Me.RadImageButtonElement8.DisplayStyle = Telerik.WinControls.DisplayStyle.ImageAndText
        Me.RadImageButtonElement8.Image = CType(resources.GetObject("RadImageButtonElement8.Image"), System.Drawing.Image)
        Me.RadImageButtonElement8.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadImageButtonElement8.KeyTip = "1"
        Me.RadImageButtonElement8.ShowBorder = True
        Me.RadImageButtonElement8.Text = "Help"
        Me.RadImageButtonElement8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RadImageButtonElement8.ToolTipText = Nothing
        '
        'RadRibbonBarChunk5
        '
        Me.RadRibbonBarChunk5.AccessibleDescription = ""
        Me.RadRibbonBarChunk5.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadImageButtonElement6, Me.RadImageButtonElement7})
        Me.RadRibbonBarChunk5.KeyTip = ""
        Me.RadRibbonBarChunk5.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RadRibbonBarChunk5.Text = "Information"
        Me.RadRibbonBarChunk5.ToolTipText = Nothing
        '
        'RadImageButtonElement6
        '
        Me.RadImageButtonElement6.AccessibleDescription = ""
        Me.RadImageButtonElement6.CanFocus = True
        Me.RadImageButtonElement6.Class = "RibbonBarButtonElement"
        Me.RadImageButtonElement6.DisplayStyle = Telerik.WinControls.DisplayStyle.ImageAndText
        Me.RadImageButtonElement6.Image = CType(resources.GetObject("RadImageButtonElement6.Image"), System.Drawing.Image)
        Me.RadImageButtonElement6.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadImageButtonElement6.KeyTip = "2"
        Me.RadImageButtonElement6.ShowBorder = True
        Me.RadImageButtonElement6.Text = "WikiVet"
        Me.RadImageButtonElement6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RadImageButtonElement6.ToolTipText = Nothing
        '
        'RadImageButtonElement7
        '
        Me.RadImageButtonElement7.AccessibleDescription = ""
        Me.RadImageButtonElement7.CanFocus = True
        Me.RadImageButtonElement7.Class = "RibbonBarButtonElement"
        Me.RadImageButtonElement7.DisplayStyle = Telerik.WinControls.DisplayStyle.ImageAndText
        Me.RadImageButtonElement7.Image = CType(resources.GetObject("RadImageButtonElement7.Image"), System.Drawing.Image)
        Me.RadImageButtonElement7.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadImageButtonElement7.KeyTip = "3"
        Me.RadImageButtonElement7.ShowBorder = True
        Me.RadImageButtonElement7.Text = "About"
        Me.RadImageButtonElement7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RadImageButtonElement7.ToolTipText = Nothing
        '
        'TabItem2
        '
        Me.TabItem2.AccessibleDescription = ""
        Me.TabItem2.CanFocus = True
        Me.TabItem2.Class = "TabItem"
        '
        '
        '
        Me.TabItem2.ContentPanel.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TabItem2.ContentPanel.Location = New System.Drawing.Point(0, 0)
        Me.TabItem2.ContentPanel.Name = ""
        Me.TabItem2.ContentPanel.TabIndex = 0
        Me.TabItem2.KeyTip = ""
        Me.TabItem2.Text = "Help"
        Me.TabItem2.ToolTipText = Nothing
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(619, 375)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(10, 10)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(571, 375)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(10, 10)
        Me.TextBox2.TabIndex = 1
        Me.TextBox2.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(587, 375)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(10, 10)
        Me.TextBox3.TabIndex = 4
        Me.TextBox3.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(571, 359)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(10, 10)
        Me.TextBox4.TabIndex = 5
        Me.TextBox4.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(603, 359)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(10, 10)
        Me.TextBox5.TabIndex = 6
        Me.TextBox5.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(603, 375)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(10, 10)
        Me.TextBox6.TabIndex = 7
        Me.TextBox6.Visible = False
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(619, 359)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(10, 10)
        Me.TextBox7.TabIndex = 9
        Me.TextBox7.Visible = False
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(587, 359)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(10, 10)
        Me.TextBox8.TabIndex = 11
        Me.TextBox8.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'RadRibbonBar1
        '
        Me.RadRibbonBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(254, Byte), Integer))
        RadRibbonBarCommandTab1.ContextualTabGroup = Nothing
        RadRibbonBarCommandTab1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarChunk1, Me.RadRibbonBarChunk3, Me.RadRibbonBarChunk2, Me.RadRibbonBarChunk7, Me.RadRibbonBarChunk6})
        RadRibbonBarCommandTab1.Tab = Me.TabItem1
        RadRibbonBarCommandTab2.ContextualTabGroup = Nothing
        RadRibbonBarCommandTab2.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarChunk4, Me.RadRibbonBarChunk5})
        RadRibbonBarCommandTab2.Tab = Me.TabItem2
        Me.RadRibbonBar1.CommandTabs.AddRange(New Telerik.WinControls.UI.RadRibbonBarCommandTab() {RadRibbonBarCommandTab1, RadRibbonBarCommandTab2})
        Me.RadRibbonBar1.DisableMouseEvents = False
        Me.RadRibbonBar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadRibbonBar1.ImageList = Nothing
        Me.RadRibbonBar1.Location = New System.Drawing.Point(0, 0)
        Me.RadRibbonBar1.MinimumSize = New System.Drawing.Size(623, 141)
        Me.RadRibbonBar1.Name = "RadRibbonBar1"
        Me.RadRibbonBar1.QuickAccessToolbarBelowRibbon = False
        Me.RadRibbonBar1.QuickAccessToolBarHeight = 20
        Me.RadRibbonBar1.RootElement.AccessibleDescription = ""
        Me.RadRibbonBar1.RootElement.AutoSizeMode = Telerik.WinControls.RadAutoSizeMode.WrapAroundChildren
        Me.RadRibbonBar1.RootElement.KeyTip = ""
        Me.RadRibbonBar1.RootElement.MinSize = New System.Drawing.Size(623, 141)
        Me.RadRibbonBar1.RootElement.ToolTipText = Nothing
        Me.RadRibbonBar1.Size = New System.Drawing.Size(672, 141)
        Me.RadRibbonBar1.SmallImageList = Nothing
        Me.RadRibbonBar1.StartButtonImage = CType(resources.GetObject("RadRibbonBar1.StartButtonImage"), System.Drawing.Image)
        Me.RadRibbonBar1.StartMenuItems.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem3, Me.RadMenuItem5, Me.RadMenuItem1, Me.RadMenuItem2})
        Me.RadRibbonBar1.TabIndex = 20
        Me.RadRibbonBar1.Text = "Content Map Converter"
        '
        'RadMenuItem3
        '
        Me.RadMenuItem3.AccessibleDescription = ""
        Me.RadMenuItem3.Class = "RadMenuItem"
        Me.RadMenuItem3.HasTwoColumnDropDown = False
        Me.RadMenuItem3.Image = CType(resources.GetObject("RadMenuItem3.Image"), System.Drawing.Image)
        Me.RadMenuItem3.IsMainMenuItem = False
        Me.RadMenuItem3.KeyTip = "1"
        Me.RadMenuItem3.Text = "Import Code"
        Me.RadMenuItem3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RadMenuItem3.ToggleState = Telerik.WinControls.Enumerations.ToggleState.Off
        Me.RadMenuItem3.ToolTipText = Nothing
        '
        'RadMenuItem5
        '
        Me.RadMenuItem5.AccessibleDescription = ""
        Me.RadMenuItem5.Class = "RadMenuItem"
        Me.RadMenuItem5.HasTwoColumnDropDown = False
        Me.RadMenuItem5.Image = CType(resources.GetObject("RadMenuItem5.Image"), System.Drawing.Image)
        Me.RadMenuItem5.IsMainMenuItem = False
        Me.RadMenuItem5.KeyTip = ""
        Me.RadMenuItem5.Text = "Extract"
        Me.RadMenuItem5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RadMenuItem5.ToggleState = Telerik.WinControls.Enumerations.ToggleState.Off
        Me.RadMenuItem5.ToolTipText = Nothing
        '
        'RadMenuItem1
        '
        Me.RadMenuItem1.AccessibleDescription = ""
        Me.RadMenuItem1.Class = "RadMenuItem"
        Me.RadMenuItem1.HasTwoColumnDropDown = False
        Me.RadMenuItem1.Image = CType(resources.GetObject("RadMenuItem1.Image"), System.Drawing.Image)
        Me.RadMenuItem1.IsMainMenuItem = False
        Me.RadMenuItem1.KeyTip = "3"
        Me.RadMenuItem1.Text = "Save"
        Me.RadMenuItem1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RadMenuItem1.ToggleState = Telerik.WinControls.Enumerations.ToggleState.Off
        Me.RadMenuItem1.ToolTipText = Nothing
        '
        'RadMenuItem2
        '
        Me.RadMenuItem2.AccessibleDescription = ""
        Me.RadMenuItem2.Class = "RadMenuItem"
        Me.RadMenuItem2.HasTwoColumnDropDown = False
        Me.RadMenuItem2.Image = CType(resources.GetObject("RadMenuItem2.Image"), System.Drawing.Image)
        Me.RadMenuItem2.IsMainMenuItem = False
        Me.RadMenuItem2.KeyTip = "4"
        Me.RadMenuItem2.Text = "Close"
        Me.RadMenuItem2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RadMenuItem2.ToggleState = Telerik.WinControls.Enumerations.ToggleState.Off
        Me.RadMenuItem2.ToolTipText = Nothing
        '
        'RadImageButtonElement1
        '
        Me.RadImageButtonElement1.AccessibleDescription = ""
        Me.RadImageButtonElement1.CanFocus = True
        Me.RadImageButtonElement1.Class = "RibbonBarButtonElement"
        Me.RadImageButtonElement1.DisplayStyle = Telerik.WinControls.DisplayStyle.ImageAndText
        Me.RadImageButtonElement1.Image = CType(resources.GetObject("RadImageButtonElement1.Image"), System.Drawing.Image)
        Me.RadImageButtonElement1.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadImageButtonElement1.ImageIndexClicked = 0
        Me.RadImageButtonElement1.ImageIndexHovered = 0
        Me.RadImageButtonElement1.KeyTip = "3"
        Me.RadImageButtonElement1.ShowBorder = True
        Me.RadImageButtonElement1.Text = "Extract"
        Me.RadImageButtonElement1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RadImageButtonElement1.ToolTipText = Nothing
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(546, 359)
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(10, 10)
        Me.TextBox11.TabIndex = 21
        Me.TextBox11.Visible = False
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox10.Location = New System.Drawing.Point(6, 196)
        Me.TextBox10.MinimumSize = New System.Drawing.Size(610, 199)
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox10.Size = New System.Drawing.Size(660, 267)
        Me.TextBox10.TabIndex = 14
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(6, 170)
        Me.Label2.MinimumSize = New System.Drawing.Size(0, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(660, 15)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Mediawiki code"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox9.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox9.Location = New System.Drawing.Point(6, 26)
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox9.Size = New System.Drawing.Size(660, 141)
        Me.TextBox9.TabIndex = 13
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(6, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(660, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Cmap Code"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox9, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox10, 0, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 141)
        Me.TableLayoutPanel1.MinimumSize = New System.Drawing.Size(617, 455)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(3, 3, 3, 35)
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(672, 501)
        Me.TableLayoutPanel1.TabIndex = 22
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(672, 642)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.RadRibbonBar1)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(642, 642)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Content Map Converter"
        CType(Me.RadRibbonBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents RadRibbonBar1 As Telerik.WinControls.UI.RadRibbonBar
    Friend WithEvents TabItem1 As Telerik.WinControls.UI.TabItem
    Friend WithEvents TabItem2 As Telerik.WinControls.UI.TabItem
    Friend WithEvents RadMenuItem1 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem2 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadRibbonBarChunk1 As Telerik.WinControls.UI.RadRibbonBarChunk
    Friend WithEvents RadImageButtonElement2 As Telerik.WinControls.UI.RadImageButtonElement
    Friend WithEvents RadRibbonBarChunk3 As Telerik.WinControls.UI.RadRibbonBarChunk
    Friend WithEvents RadRibbonBarChunk2 As Telerik.WinControls.UI.RadRibbonBarChunk
    Friend WithEvents RadImageButtonElement3 As Telerik.WinControls.UI.RadImageButtonElement
    Friend WithEvents RadImageButtonElement4 As Telerik.WinControls.UI.RadImageButtonElement
    Friend WithEvents RadImageButtonElement5 As Telerik.WinControls.UI.RadImageButtonElement
    Friend WithEvents RadRibbonBarChunk4 As Telerik.WinControls.UI.RadRibbonBarChunk
    Friend WithEvents RadRibbonBarChunk5 As Telerik.WinControls.UI.RadRibbonBarChunk
    Friend WithEvents RadImageButtonElement8 As Telerik.WinControls.UI.RadImageButtonElement
    Friend WithEvents RadImageButtonElement6 As Telerik.WinControls.UI.RadImageButtonElement
    Friend WithEvents RadImageButtonElement7 As Telerik.WinControls.UI.RadImageButtonElement
    Friend WithEvents RadMenuItem3 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadRibbonBarChunk6 As Telerik.WinControls.UI.RadRibbonBarChunk
    Friend WithEvents RadImageButtonElement9 As Telerik.WinControls.UI.RadImageButtonElement
    Friend WithEvents RadImageButtonElement10 As Telerik.WinControls.UI.RadImageButtonElement
    Friend WithEvents RadRibbonBarChunk7 As Telerik.WinControls.UI.RadRibbonBarChunk
    Friend WithEvents RadImageButtonElement11 As Telerik.WinControls.UI.RadImageButtonElement
    Friend WithEvents RadMenuItem5 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadImageButtonElement1 As Telerik.WinControls.UI.RadImageButtonElement
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel

End Class
