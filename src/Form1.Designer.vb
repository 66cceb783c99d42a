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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SiticoneGradientPanel1 = New Siticone.UI.WinForms.SiticoneGradientPanel()
        Me.SiticoneCircleButton13 = New Siticone.UI.WinForms.SiticoneCircleButton()
        Me.SiticoneCircleButton4 = New Siticone.UI.WinForms.SiticoneCircleButton()
        Me.SiticoneCircleButton3 = New Siticone.UI.WinForms.SiticoneCircleButton()
        Me.SiticoneCircleButton2 = New Siticone.UI.WinForms.SiticoneCircleButton()
        Me.SiticoneCircleButton1 = New Siticone.UI.WinForms.SiticoneCircleButton()
        Me.SideBarPanel = New Siticone.UI.WinForms.SiticoneGradientPanel()
        Me.SiticoneCircleButton12 = New Siticone.UI.WinForms.SiticoneCircleButton()
        Me.SiticoneCircleButton11 = New Siticone.UI.WinForms.SiticoneCircleButton()
        Me.SiticoneCircleButton10 = New Siticone.UI.WinForms.SiticoneCircleButton()
        Me.SiticoneCircleButton9 = New Siticone.UI.WinForms.SiticoneCircleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SiticoneCircleButton8 = New Siticone.UI.WinForms.SiticoneCircleButton()
        Me.SiticoneCircleButton7 = New Siticone.UI.WinForms.SiticoneCircleButton()
        Me.SiticoneCircleButton6 = New Siticone.UI.WinForms.SiticoneCircleButton()
        Me.SiticoneCircleButton5 = New Siticone.UI.WinForms.SiticoneCircleButton()
        Me.insidepanel = New System.Windows.Forms.Panel()
        Me.WebView22 = New Microsoft.Web.WebView2.WinForms.WebView2()
        Me.TabControlExtra1 = New TradeWright.UI.Forms.TabControlExtra()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TimerPanelIncrease = New System.Windows.Forms.Timer(Me.components)
        Me.TimerPanelDecrease = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RobloxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PeacockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YoutubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiscordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InstagramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebPage1 = New WebPage()
        Me.SiticoneGradientPanel1.SuspendLayout()
        Me.SideBarPanel.SuspendLayout()
        Me.insidepanel.SuspendLayout()
        CType(Me.WebView22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlExtra1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SiticoneGradientPanel1
        '
        Me.SiticoneGradientPanel1.Controls.Add(Me.SiticoneCircleButton13)
        Me.SiticoneGradientPanel1.Controls.Add(Me.SiticoneCircleButton4)
        Me.SiticoneGradientPanel1.Controls.Add(Me.SiticoneCircleButton3)
        Me.SiticoneGradientPanel1.Controls.Add(Me.SiticoneCircleButton2)
        Me.SiticoneGradientPanel1.Controls.Add(Me.SiticoneCircleButton1)
        Me.SiticoneGradientPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SiticoneGradientPanel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.SiticoneGradientPanel1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.SiticoneGradientPanel1.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.SiticoneGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.SiticoneGradientPanel1.Name = "SiticoneGradientPanel1"
        Me.SiticoneGradientPanel1.ShadowDecoration.Parent = Me.SiticoneGradientPanel1
        Me.SiticoneGradientPanel1.Size = New System.Drawing.Size(800, 19)
        Me.SiticoneGradientPanel1.TabIndex = 0
        '
        'SiticoneCircleButton13
        '
        Me.SiticoneCircleButton13.BackColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton13.BorderColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton13.CheckedState.Parent = Me.SiticoneCircleButton13
        Me.SiticoneCircleButton13.CustomImages.Parent = Me.SiticoneCircleButton13
        Me.SiticoneCircleButton13.FillColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton13.Font = New System.Drawing.Font("Impact", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SiticoneCircleButton13.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton13.HoveredState.FillColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.SiticoneCircleButton13.HoveredState.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton13.HoveredState.Parent = Me.SiticoneCircleButton13
        Me.SiticoneCircleButton13.Location = New System.Drawing.Point(44, 0)
        Me.SiticoneCircleButton13.Name = "SiticoneCircleButton13"
        Me.SiticoneCircleButton13.PressedColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton13.ShadowDecoration.Mode = Siticone.UI.WinForms.Enums.ShadowMode.Circle
        Me.SiticoneCircleButton13.ShadowDecoration.Parent = Me.SiticoneCircleButton13
        Me.SiticoneCircleButton13.Size = New System.Drawing.Size(21, 19)
        Me.SiticoneCircleButton13.TabIndex = 4
        Me.SiticoneCircleButton13.Text = "☆"
        '
        'SiticoneCircleButton4
        '
        Me.SiticoneCircleButton4.BackColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton4.BorderColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton4.CheckedState.Parent = Me.SiticoneCircleButton4
        Me.SiticoneCircleButton4.CustomImages.Parent = Me.SiticoneCircleButton4
        Me.SiticoneCircleButton4.FillColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton4.Font = New System.Drawing.Font("Impact", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SiticoneCircleButton4.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton4.HoveredState.FillColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.SiticoneCircleButton4.HoveredState.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton4.HoveredState.Parent = Me.SiticoneCircleButton4
        Me.SiticoneCircleButton4.Location = New System.Drawing.Point(24, 0)
        Me.SiticoneCircleButton4.Name = "SiticoneCircleButton4"
        Me.SiticoneCircleButton4.PressedColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton4.ShadowDecoration.Mode = Siticone.UI.WinForms.Enums.ShadowMode.Circle
        Me.SiticoneCircleButton4.ShadowDecoration.Parent = Me.SiticoneCircleButton4
        Me.SiticoneCircleButton4.Size = New System.Drawing.Size(21, 19)
        Me.SiticoneCircleButton4.TabIndex = 3
        Me.SiticoneCircleButton4.Text = "➕"
        '
        'SiticoneCircleButton3
        '
        Me.SiticoneCircleButton3.BackColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton3.BackgroundImage = CType(resources.GetObject("SiticoneCircleButton3.BackgroundImage"), System.Drawing.Image)
        Me.SiticoneCircleButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SiticoneCircleButton3.BorderColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton3.CheckedState.Parent = Me.SiticoneCircleButton3
        Me.SiticoneCircleButton3.CustomImages.Parent = Me.SiticoneCircleButton3
        Me.SiticoneCircleButton3.FillColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton3.Font = New System.Drawing.Font("Impact", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SiticoneCircleButton3.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton3.HoveredState.FillColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.SiticoneCircleButton3.HoveredState.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton3.HoveredState.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        Me.SiticoneCircleButton3.HoveredState.Parent = Me.SiticoneCircleButton3
        Me.SiticoneCircleButton3.ImageSize = New System.Drawing.Size(19, 19)
        Me.SiticoneCircleButton3.Location = New System.Drawing.Point(0, 0)
        Me.SiticoneCircleButton3.Name = "SiticoneCircleButton3"
        Me.SiticoneCircleButton3.PressedColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton3.ShadowDecoration.Mode = Siticone.UI.WinForms.Enums.ShadowMode.Circle
        Me.SiticoneCircleButton3.ShadowDecoration.Parent = Me.SiticoneCircleButton3
        Me.SiticoneCircleButton3.Size = New System.Drawing.Size(21, 19)
        Me.SiticoneCircleButton3.TabIndex = 2
        '
        'SiticoneCircleButton2
        '
        Me.SiticoneCircleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SiticoneCircleButton2.BackColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton2.BorderColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton2.CheckedState.Parent = Me.SiticoneCircleButton2
        Me.SiticoneCircleButton2.CustomImages.Parent = Me.SiticoneCircleButton2
        Me.SiticoneCircleButton2.FillColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton2.Font = New System.Drawing.Font("Impact", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SiticoneCircleButton2.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton2.HoveredState.FillColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.SiticoneCircleButton2.HoveredState.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton2.HoveredState.Parent = Me.SiticoneCircleButton2
        Me.SiticoneCircleButton2.Location = New System.Drawing.Point(755, 0)
        Me.SiticoneCircleButton2.Name = "SiticoneCircleButton2"
        Me.SiticoneCircleButton2.PressedColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton2.ShadowDecoration.Mode = Siticone.UI.WinForms.Enums.ShadowMode.Circle
        Me.SiticoneCircleButton2.ShadowDecoration.Parent = Me.SiticoneCircleButton2
        Me.SiticoneCircleButton2.Size = New System.Drawing.Size(21, 19)
        Me.SiticoneCircleButton2.TabIndex = 1
        Me.SiticoneCircleButton2.Text = "-"
        '
        'SiticoneCircleButton1
        '
        Me.SiticoneCircleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SiticoneCircleButton1.BackColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton1.BorderColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton1.CheckedState.Parent = Me.SiticoneCircleButton1
        Me.SiticoneCircleButton1.CustomImages.Parent = Me.SiticoneCircleButton1
        Me.SiticoneCircleButton1.FillColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton1.Font = New System.Drawing.Font("Impact", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SiticoneCircleButton1.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton1.HoveredState.FillColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.SiticoneCircleButton1.HoveredState.ForeColor = System.Drawing.Color.Red
        Me.SiticoneCircleButton1.HoveredState.Parent = Me.SiticoneCircleButton1
        Me.SiticoneCircleButton1.Location = New System.Drawing.Point(774, 0)
        Me.SiticoneCircleButton1.Name = "SiticoneCircleButton1"
        Me.SiticoneCircleButton1.PressedColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton1.ShadowDecoration.Mode = Siticone.UI.WinForms.Enums.ShadowMode.Circle
        Me.SiticoneCircleButton1.ShadowDecoration.Parent = Me.SiticoneCircleButton1
        Me.SiticoneCircleButton1.Size = New System.Drawing.Size(21, 19)
        Me.SiticoneCircleButton1.TabIndex = 0
        Me.SiticoneCircleButton1.Text = "X"
        '
        'SideBarPanel
        '
        Me.SideBarPanel.Controls.Add(Me.SiticoneCircleButton12)
        Me.SideBarPanel.Controls.Add(Me.SiticoneCircleButton11)
        Me.SideBarPanel.Controls.Add(Me.SiticoneCircleButton10)
        Me.SideBarPanel.Controls.Add(Me.SiticoneCircleButton9)
        Me.SideBarPanel.Controls.Add(Me.Label1)
        Me.SideBarPanel.Controls.Add(Me.SiticoneCircleButton8)
        Me.SideBarPanel.Controls.Add(Me.SiticoneCircleButton7)
        Me.SideBarPanel.Controls.Add(Me.SiticoneCircleButton6)
        Me.SideBarPanel.Controls.Add(Me.SiticoneCircleButton5)
        Me.SideBarPanel.Controls.Add(Me.insidepanel)
        Me.SideBarPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.SideBarPanel.FillColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.SideBarPanel.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.SideBarPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.SideBarPanel.Location = New System.Drawing.Point(0, 19)
        Me.SideBarPanel.MaximumSize = New System.Drawing.Size(1400, 855)
        Me.SideBarPanel.MinimumSize = New System.Drawing.Size(25, 855)
        Me.SideBarPanel.Name = "SideBarPanel"
        Me.SideBarPanel.ShadowDecoration.Parent = Me.SideBarPanel
        Me.SideBarPanel.Size = New System.Drawing.Size(25, 855)
        Me.SideBarPanel.TabIndex = 1
        '
        'SiticoneCircleButton12
        '
        Me.SiticoneCircleButton12.BackColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton12.BackgroundImage = CType(resources.GetObject("SiticoneCircleButton12.BackgroundImage"), System.Drawing.Image)
        Me.SiticoneCircleButton12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SiticoneCircleButton12.BorderColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton12.CheckedState.Parent = Me.SiticoneCircleButton12
        Me.SiticoneCircleButton12.CustomImages.Parent = Me.SiticoneCircleButton12
        Me.SiticoneCircleButton12.FillColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton12.Font = New System.Drawing.Font("Impact", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SiticoneCircleButton12.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton12.HoveredState.FillColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.SiticoneCircleButton12.HoveredState.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton12.HoveredState.Image = CType(resources.GetObject("resource.Image1"), System.Drawing.Image)
        Me.SiticoneCircleButton12.HoveredState.Parent = Me.SiticoneCircleButton12
        Me.SiticoneCircleButton12.ImageSize = New System.Drawing.Size(22, 22)
        Me.SiticoneCircleButton12.Location = New System.Drawing.Point(0, 105)
        Me.SiticoneCircleButton12.Name = "SiticoneCircleButton12"
        Me.SiticoneCircleButton12.PressedColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton12.ShadowDecoration.Mode = Siticone.UI.WinForms.Enums.ShadowMode.Circle
        Me.SiticoneCircleButton12.ShadowDecoration.Parent = Me.SiticoneCircleButton12
        Me.SiticoneCircleButton12.Size = New System.Drawing.Size(21, 19)
        Me.SiticoneCircleButton12.TabIndex = 11
        '
        'SiticoneCircleButton11
        '
        Me.SiticoneCircleButton11.BackColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton11.BackgroundImage = CType(resources.GetObject("SiticoneCircleButton11.BackgroundImage"), System.Drawing.Image)
        Me.SiticoneCircleButton11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SiticoneCircleButton11.BorderColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton11.CheckedState.Parent = Me.SiticoneCircleButton11
        Me.SiticoneCircleButton11.CustomImages.Parent = Me.SiticoneCircleButton11
        Me.SiticoneCircleButton11.FillColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton11.Font = New System.Drawing.Font("Impact", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SiticoneCircleButton11.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton11.HoveredState.FillColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.SiticoneCircleButton11.HoveredState.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton11.HoveredState.Image = CType(resources.GetObject("resource.Image2"), System.Drawing.Image)
        Me.SiticoneCircleButton11.HoveredState.Parent = Me.SiticoneCircleButton11
        Me.SiticoneCircleButton11.ImageSize = New System.Drawing.Size(22, 22)
        Me.SiticoneCircleButton11.Location = New System.Drawing.Point(0, 80)
        Me.SiticoneCircleButton11.Name = "SiticoneCircleButton11"
        Me.SiticoneCircleButton11.PressedColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton11.ShadowDecoration.Mode = Siticone.UI.WinForms.Enums.ShadowMode.Circle
        Me.SiticoneCircleButton11.ShadowDecoration.Parent = Me.SiticoneCircleButton11
        Me.SiticoneCircleButton11.Size = New System.Drawing.Size(21, 19)
        Me.SiticoneCircleButton11.TabIndex = 10
        '
        'SiticoneCircleButton10
        '
        Me.SiticoneCircleButton10.BackColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton10.BackgroundImage = CType(resources.GetObject("SiticoneCircleButton10.BackgroundImage"), System.Drawing.Image)
        Me.SiticoneCircleButton10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SiticoneCircleButton10.BorderColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton10.CheckedState.Parent = Me.SiticoneCircleButton10
        Me.SiticoneCircleButton10.CustomImages.Parent = Me.SiticoneCircleButton10
        Me.SiticoneCircleButton10.FillColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton10.Font = New System.Drawing.Font("Impact", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SiticoneCircleButton10.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton10.HoveredState.FillColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.SiticoneCircleButton10.HoveredState.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton10.HoveredState.Image = CType(resources.GetObject("resource.Image3"), System.Drawing.Image)
        Me.SiticoneCircleButton10.HoveredState.Parent = Me.SiticoneCircleButton10
        Me.SiticoneCircleButton10.ImageSize = New System.Drawing.Size(23, 23)
        Me.SiticoneCircleButton10.Location = New System.Drawing.Point(0, 55)
        Me.SiticoneCircleButton10.Name = "SiticoneCircleButton10"
        Me.SiticoneCircleButton10.PressedColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton10.ShadowDecoration.Mode = Siticone.UI.WinForms.Enums.ShadowMode.Circle
        Me.SiticoneCircleButton10.ShadowDecoration.Parent = Me.SiticoneCircleButton10
        Me.SiticoneCircleButton10.Size = New System.Drawing.Size(21, 19)
        Me.SiticoneCircleButton10.TabIndex = 9
        '
        'SiticoneCircleButton9
        '
        Me.SiticoneCircleButton9.BackColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton9.BackgroundImage = CType(resources.GetObject("SiticoneCircleButton9.BackgroundImage"), System.Drawing.Image)
        Me.SiticoneCircleButton9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SiticoneCircleButton9.BorderColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton9.CheckedState.Parent = Me.SiticoneCircleButton9
        Me.SiticoneCircleButton9.CustomImages.Parent = Me.SiticoneCircleButton9
        Me.SiticoneCircleButton9.FillColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton9.Font = New System.Drawing.Font("Impact", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SiticoneCircleButton9.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton9.HoveredState.FillColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.SiticoneCircleButton9.HoveredState.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton9.HoveredState.Image = CType(resources.GetObject("resource.Image4"), System.Drawing.Image)
        Me.SiticoneCircleButton9.HoveredState.Parent = Me.SiticoneCircleButton9
        Me.SiticoneCircleButton9.ImageSize = New System.Drawing.Size(25, 25)
        Me.SiticoneCircleButton9.Location = New System.Drawing.Point(0, 30)
        Me.SiticoneCircleButton9.Name = "SiticoneCircleButton9"
        Me.SiticoneCircleButton9.PressedColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton9.ShadowDecoration.Mode = Siticone.UI.WinForms.Enums.ShadowMode.Circle
        Me.SiticoneCircleButton9.ShadowDecoration.Parent = Me.SiticoneCircleButton9
        Me.SiticoneCircleButton9.Size = New System.Drawing.Size(21, 19)
        Me.SiticoneCircleButton9.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Impact", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(650, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 15)
        Me.Label1.TabIndex = 7
        '
        'SiticoneCircleButton8
        '
        Me.SiticoneCircleButton8.BackColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton8.BorderColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton8.CheckedState.Parent = Me.SiticoneCircleButton8
        Me.SiticoneCircleButton8.CustomImages.Parent = Me.SiticoneCircleButton8
        Me.SiticoneCircleButton8.FillColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton8.Font = New System.Drawing.Font("Impact", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SiticoneCircleButton8.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton8.HoveredState.FillColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.SiticoneCircleButton8.HoveredState.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton8.HoveredState.Parent = Me.SiticoneCircleButton8
        Me.SiticoneCircleButton8.Location = New System.Drawing.Point(91, 3)
        Me.SiticoneCircleButton8.Name = "SiticoneCircleButton8"
        Me.SiticoneCircleButton8.PressedColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton8.ShadowDecoration.Mode = Siticone.UI.WinForms.Enums.ShadowMode.Circle
        Me.SiticoneCircleButton8.ShadowDecoration.Parent = Me.SiticoneCircleButton8
        Me.SiticoneCircleButton8.Size = New System.Drawing.Size(21, 16)
        Me.SiticoneCircleButton8.TabIndex = 6
        Me.SiticoneCircleButton8.Text = "↻"
        '
        'SiticoneCircleButton7
        '
        Me.SiticoneCircleButton7.BackColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton7.BorderColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton7.CheckedState.Parent = Me.SiticoneCircleButton7
        Me.SiticoneCircleButton7.CustomImages.Parent = Me.SiticoneCircleButton7
        Me.SiticoneCircleButton7.FillColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton7.Font = New System.Drawing.Font("Impact", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SiticoneCircleButton7.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton7.HoveredState.FillColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.SiticoneCircleButton7.HoveredState.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton7.HoveredState.Parent = Me.SiticoneCircleButton7
        Me.SiticoneCircleButton7.Location = New System.Drawing.Point(64, 3)
        Me.SiticoneCircleButton7.Name = "SiticoneCircleButton7"
        Me.SiticoneCircleButton7.PressedColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton7.ShadowDecoration.Mode = Siticone.UI.WinForms.Enums.ShadowMode.Circle
        Me.SiticoneCircleButton7.ShadowDecoration.Parent = Me.SiticoneCircleButton7
        Me.SiticoneCircleButton7.Size = New System.Drawing.Size(21, 16)
        Me.SiticoneCircleButton7.TabIndex = 5
        Me.SiticoneCircleButton7.Text = ">"
        '
        'SiticoneCircleButton6
        '
        Me.SiticoneCircleButton6.BackColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton6.BorderColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton6.CheckedState.Parent = Me.SiticoneCircleButton6
        Me.SiticoneCircleButton6.CustomImages.Parent = Me.SiticoneCircleButton6
        Me.SiticoneCircleButton6.FillColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton6.Font = New System.Drawing.Font("Impact", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SiticoneCircleButton6.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton6.HoveredState.FillColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.SiticoneCircleButton6.HoveredState.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton6.HoveredState.Parent = Me.SiticoneCircleButton6
        Me.SiticoneCircleButton6.Location = New System.Drawing.Point(41, 3)
        Me.SiticoneCircleButton6.Name = "SiticoneCircleButton6"
        Me.SiticoneCircleButton6.PressedColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton6.ShadowDecoration.Mode = Siticone.UI.WinForms.Enums.ShadowMode.Circle
        Me.SiticoneCircleButton6.ShadowDecoration.Parent = Me.SiticoneCircleButton6
        Me.SiticoneCircleButton6.Size = New System.Drawing.Size(21, 16)
        Me.SiticoneCircleButton6.TabIndex = 4
        Me.SiticoneCircleButton6.Text = "<"
        '
        'SiticoneCircleButton5
        '
        Me.SiticoneCircleButton5.BackColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton5.BackgroundImage = CType(resources.GetObject("SiticoneCircleButton5.BackgroundImage"), System.Drawing.Image)
        Me.SiticoneCircleButton5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SiticoneCircleButton5.BorderColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton5.CheckedState.Parent = Me.SiticoneCircleButton5
        Me.SiticoneCircleButton5.CustomImages.Parent = Me.SiticoneCircleButton5
        Me.SiticoneCircleButton5.FillColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton5.Font = New System.Drawing.Font("Impact", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SiticoneCircleButton5.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton5.HoveredState.FillColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.SiticoneCircleButton5.HoveredState.ForeColor = System.Drawing.Color.White
        Me.SiticoneCircleButton5.HoveredState.Image = CType(resources.GetObject("resource.Image5"), System.Drawing.Image)
        Me.SiticoneCircleButton5.HoveredState.Parent = Me.SiticoneCircleButton5
        Me.SiticoneCircleButton5.ImageSize = New System.Drawing.Size(22, 22)
        Me.SiticoneCircleButton5.Location = New System.Drawing.Point(0, 6)
        Me.SiticoneCircleButton5.Name = "SiticoneCircleButton5"
        Me.SiticoneCircleButton5.PressedColor = System.Drawing.Color.Transparent
        Me.SiticoneCircleButton5.ShadowDecoration.Mode = Siticone.UI.WinForms.Enums.ShadowMode.Circle
        Me.SiticoneCircleButton5.ShadowDecoration.Parent = Me.SiticoneCircleButton5
        Me.SiticoneCircleButton5.Size = New System.Drawing.Size(21, 19)
        Me.SiticoneCircleButton5.TabIndex = 2
        '
        'insidepanel
        '
        Me.insidepanel.Controls.Add(Me.WebView22)
        Me.insidepanel.Location = New System.Drawing.Point(41, 22)
        Me.insidepanel.MaximumSize = New System.Drawing.Size(1400, 855)
        Me.insidepanel.Name = "insidepanel"
        Me.insidepanel.Size = New System.Drawing.Size(1383, 850)
        Me.insidepanel.TabIndex = 0
        '
        'WebView22
        '
        Me.WebView22.AllowExternalDrop = True
        Me.WebView22.CreationProperties = Nothing
        Me.WebView22.DefaultBackgroundColor = System.Drawing.Color.White
        Me.WebView22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebView22.Location = New System.Drawing.Point(0, 0)
        Me.WebView22.Name = "WebView22"
        Me.WebView22.Size = New System.Drawing.Size(1383, 850)
        Me.WebView22.Source = New System.Uri("https://discord.com/login", System.UriKind.Absolute)
        Me.WebView22.TabIndex = 0
        Me.WebView22.ZoomFactor = 1.0R
        '
        'TabControlExtra1
        '
        Me.TabControlExtra1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControlExtra1.Controls.Add(Me.TabPage1)
        Me.TabControlExtra1.DisplayStyle = TradeWright.UI.Forms.TabStyle.Chrome
        '
        '
        '
        Me.TabControlExtra1.DisplayStyleProvider.BlendStyle = TradeWright.UI.Forms.BlendStyle.Normal
        Me.TabControlExtra1.DisplayStyleProvider.BorderColorDisabled = System.Drawing.Color.Transparent
        Me.TabControlExtra1.DisplayStyleProvider.BorderColorFocused = System.Drawing.Color.Transparent
        Me.TabControlExtra1.DisplayStyleProvider.BorderColorHighlighted = System.Drawing.Color.Transparent
        Me.TabControlExtra1.DisplayStyleProvider.BorderColorSelected = System.Drawing.Color.Transparent
        Me.TabControlExtra1.DisplayStyleProvider.BorderColorUnselected = System.Drawing.Color.Transparent
        Me.TabControlExtra1.DisplayStyleProvider.CloserButtonFillColorFocused = System.Drawing.Color.Empty
        Me.TabControlExtra1.DisplayStyleProvider.CloserButtonFillColorFocusedActive = System.Drawing.Color.Transparent
        Me.TabControlExtra1.DisplayStyleProvider.CloserButtonFillColorHighlighted = System.Drawing.Color.Empty
        Me.TabControlExtra1.DisplayStyleProvider.CloserButtonFillColorHighlightedActive = System.Drawing.Color.Transparent
        Me.TabControlExtra1.DisplayStyleProvider.CloserButtonFillColorSelected = System.Drawing.Color.Empty
        Me.TabControlExtra1.DisplayStyleProvider.CloserButtonFillColorSelectedActive = System.Drawing.Color.Transparent
        Me.TabControlExtra1.DisplayStyleProvider.CloserButtonFillColorUnselected = System.Drawing.Color.Empty
        Me.TabControlExtra1.DisplayStyleProvider.CloserButtonOutlineColorFocused = System.Drawing.Color.White
        Me.TabControlExtra1.DisplayStyleProvider.CloserButtonOutlineColorFocusedActive = System.Drawing.Color.Red
        Me.TabControlExtra1.DisplayStyleProvider.CloserButtonOutlineColorHighlighted = System.Drawing.Color.Red
        Me.TabControlExtra1.DisplayStyleProvider.CloserButtonOutlineColorHighlightedActive = System.Drawing.Color.Red
        Me.TabControlExtra1.DisplayStyleProvider.CloserButtonOutlineColorSelected = System.Drawing.Color.Empty
        Me.TabControlExtra1.DisplayStyleProvider.CloserButtonOutlineColorSelectedActive = System.Drawing.Color.Red
        Me.TabControlExtra1.DisplayStyleProvider.CloserButtonOutlineColorUnselected = System.Drawing.Color.White
        Me.TabControlExtra1.DisplayStyleProvider.CloserColorFocused = System.Drawing.Color.White
        Me.TabControlExtra1.DisplayStyleProvider.CloserColorFocusedActive = System.Drawing.Color.White
        Me.TabControlExtra1.DisplayStyleProvider.CloserColorHighlighted = System.Drawing.Color.Red
        Me.TabControlExtra1.DisplayStyleProvider.CloserColorHighlightedActive = System.Drawing.Color.Red
        Me.TabControlExtra1.DisplayStyleProvider.CloserColorSelected = System.Drawing.Color.Red
        Me.TabControlExtra1.DisplayStyleProvider.CloserColorSelectedActive = System.Drawing.Color.Red
        Me.TabControlExtra1.DisplayStyleProvider.CloserColorUnselected = System.Drawing.Color.White
        Me.TabControlExtra1.DisplayStyleProvider.FocusTrack = False
        Me.TabControlExtra1.DisplayStyleProvider.HotTrack = True
        Me.TabControlExtra1.DisplayStyleProvider.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TabControlExtra1.DisplayStyleProvider.Opacity = 1.0!
        Me.TabControlExtra1.DisplayStyleProvider.Overlap = 5
        Me.TabControlExtra1.DisplayStyleProvider.Padding = New System.Drawing.Point(25, 2)
        Me.TabControlExtra1.DisplayStyleProvider.PageBackgroundColorDisabled = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TabControlExtra1.DisplayStyleProvider.PageBackgroundColorFocused = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TabControlExtra1.DisplayStyleProvider.PageBackgroundColorHighlighted = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TabControlExtra1.DisplayStyleProvider.PageBackgroundColorSelected = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TabControlExtra1.DisplayStyleProvider.PageBackgroundColorUnselected = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TabControlExtra1.DisplayStyleProvider.SelectedTabIsLarger = False
        Me.TabControlExtra1.DisplayStyleProvider.ShowTabCloser = True
        Me.TabControlExtra1.DisplayStyleProvider.TabColorDisabled1 = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TabControlExtra1.DisplayStyleProvider.TabColorDisabled2 = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TabControlExtra1.DisplayStyleProvider.TabColorFocused1 = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TabControlExtra1.DisplayStyleProvider.TabColorFocused2 = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TabControlExtra1.DisplayStyleProvider.TabColorHighLighted1 = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.TabControlExtra1.DisplayStyleProvider.TabColorHighLighted2 = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.TabControlExtra1.DisplayStyleProvider.TabColorSelected1 = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TabControlExtra1.DisplayStyleProvider.TabColorSelected2 = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TabControlExtra1.DisplayStyleProvider.TabColorUnSelected1 = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TabControlExtra1.DisplayStyleProvider.TabColorUnSelected2 = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TabControlExtra1.DisplayStyleProvider.TabPageMargin = New System.Windows.Forms.Padding(1)
        Me.TabControlExtra1.DisplayStyleProvider.TextColorFocused = System.Drawing.Color.White
        Me.TabControlExtra1.DisplayStyleProvider.TextColorHighlighted = System.Drawing.Color.White
        Me.TabControlExtra1.DisplayStyleProvider.TextColorSelected = System.Drawing.Color.White
        Me.TabControlExtra1.DisplayStyleProvider.TextColorUnselected = System.Drawing.Color.White
        Me.TabControlExtra1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControlExtra1.HotTrack = True
        Me.TabControlExtra1.Location = New System.Drawing.Point(24, 19)
        Me.TabControlExtra1.Name = "TabControlExtra1"
        Me.TabControlExtra1.SelectedIndex = 0
        Me.TabControlExtra1.Size = New System.Drawing.Size(776, 431)
        Me.TabControlExtra1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControlExtra1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.WebPage1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(768, 403)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TimerPanelIncrease
        '
        Me.TimerPanelIncrease.Interval = 1
        '
        'TimerPanelDecrease
        '
        Me.TimerPanelDecrease.Interval = 1
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RobloxToolStripMenuItem, Me.PeacockToolStripMenuItem, Me.YoutubeToolStripMenuItem, Me.DiscordToolStripMenuItem, Me.InstagramToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(128, 114)
        '
        'RobloxToolStripMenuItem
        '
        Me.RobloxToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.RobloxToolStripMenuItem.Image = CType(resources.GetObject("RobloxToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RobloxToolStripMenuItem.Name = "RobloxToolStripMenuItem"
        Me.RobloxToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.RobloxToolStripMenuItem.Text = "Roblox"
        '
        'PeacockToolStripMenuItem
        '
        Me.PeacockToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.PeacockToolStripMenuItem.Image = CType(resources.GetObject("PeacockToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PeacockToolStripMenuItem.Name = "PeacockToolStripMenuItem"
        Me.PeacockToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.PeacockToolStripMenuItem.Text = "Peacock"
        '
        'YoutubeToolStripMenuItem
        '
        Me.YoutubeToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.YoutubeToolStripMenuItem.Image = CType(resources.GetObject("YoutubeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.YoutubeToolStripMenuItem.Name = "YoutubeToolStripMenuItem"
        Me.YoutubeToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.YoutubeToolStripMenuItem.Text = "Youtube"
        '
        'DiscordToolStripMenuItem
        '
        Me.DiscordToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DiscordToolStripMenuItem.Image = CType(resources.GetObject("DiscordToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DiscordToolStripMenuItem.Name = "DiscordToolStripMenuItem"
        Me.DiscordToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.DiscordToolStripMenuItem.Text = "Discord"
        '
        'InstagramToolStripMenuItem
        '
        Me.InstagramToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.InstagramToolStripMenuItem.Image = CType(resources.GetObject("InstagramToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InstagramToolStripMenuItem.Name = "InstagramToolStripMenuItem"
        Me.InstagramToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.InstagramToolStripMenuItem.Text = "Instagram"
        '
        'WebPage1
        '
        Me.WebPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.WebPage1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebPage1.Location = New System.Drawing.Point(3, 3)
        Me.WebPage1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.WebPage1.Name = "WebPage1"
        Me.WebPage1.Size = New System.Drawing.Size(762, 397)
        Me.WebPage1.TabIndex = 0
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.SideBarPanel)
        Me.Controls.Add(Me.SiticoneGradientPanel1)
        Me.Controls.Add(Me.TabControlExtra1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(1600, 860)
        Me.Name = "Form1"
        Me.Text = "Red Moon Browser"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SiticoneGradientPanel1.ResumeLayout(False)
        Me.SideBarPanel.ResumeLayout(False)
        Me.SideBarPanel.PerformLayout()
        Me.insidepanel.ResumeLayout(False)
        CType(Me.WebView22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlExtra1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SiticoneGradientPanel1 As Siticone.UI.WinForms.SiticoneGradientPanel
    Friend WithEvents SideBarPanel As Siticone.UI.WinForms.SiticoneGradientPanel
    Friend WithEvents TabControlExtra1 As TradeWright.UI.Forms.TabControlExtra
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents SiticoneCircleButton1 As Siticone.UI.WinForms.SiticoneCircleButton
    Friend WithEvents SiticoneCircleButton2 As Siticone.UI.WinForms.SiticoneCircleButton
    Friend WithEvents insidepanel As Panel
    Friend WithEvents SiticoneCircleButton4 As Siticone.UI.WinForms.SiticoneCircleButton
    Friend WithEvents SiticoneCircleButton3 As Siticone.UI.WinForms.SiticoneCircleButton
    Friend WithEvents SiticoneCircleButton5 As Siticone.UI.WinForms.SiticoneCircleButton
    Friend WithEvents SiticoneCircleButton8 As Siticone.UI.WinForms.SiticoneCircleButton
    Friend WithEvents SiticoneCircleButton7 As Siticone.UI.WinForms.SiticoneCircleButton
    Friend WithEvents SiticoneCircleButton6 As Siticone.UI.WinForms.SiticoneCircleButton
    Friend WithEvents WebView22 As Microsoft.Web.WebView2.WinForms.WebView2
    Friend WithEvents TimerPanelIncrease As Timer
    Friend WithEvents TimerPanelDecrease As Timer
    Friend WithEvents Label1 As Label
    Friend WithEvents SiticoneCircleButton10 As Siticone.UI.WinForms.SiticoneCircleButton
    Friend WithEvents SiticoneCircleButton9 As Siticone.UI.WinForms.SiticoneCircleButton
    Friend WithEvents SiticoneCircleButton12 As Siticone.UI.WinForms.SiticoneCircleButton
    Friend WithEvents SiticoneCircleButton11 As Siticone.UI.WinForms.SiticoneCircleButton
    Friend WithEvents SiticoneCircleButton13 As Siticone.UI.WinForms.SiticoneCircleButton
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents RobloxToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WebPage1 As WebPage
    Friend WithEvents PeacockToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents YoutubeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DiscordToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InstagramToolStripMenuItem As ToolStripMenuItem
End Class
