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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlwaysOnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ShowPointsWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HidePointsWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoundsOnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.AutoSendToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutBumpCardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.HowToPlayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnGet = New System.Windows.Forms.Button()
        Me.btnSend = New System.Windows.Forms.Button()
        Me.btnBump = New System.Windows.Forms.Button()
        Me.btnRegister = New System.Windows.Forms.Button()
        Me.btnWTG = New System.Windows.Forms.Button()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.WTGDPWinnersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WTGWinnersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnGoodLuck = New System.Windows.Forms.Button()
        Me.ContextMenuStrip4 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.GLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnTYHost = New System.Windows.Forms.Button()
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AwwwwwToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.lblBumps = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblPoints = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblRound = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AboutBumpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NamesChanged = New System.Windows.Forms.ListView()
        Me.NamesToChange = New System.Windows.Forms.ListView()
        Me.GroupBox_settings = New System.Windows.Forms.GroupBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.lblBully = New System.Windows.Forms.Label()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.RichTextBox12 = New System.Windows.Forms.RichTextBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.RichTextBox10 = New System.Windows.Forms.RichTextBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.RichTextBox9 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox8 = New System.Windows.Forms.RichTextBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.RichTextBox7 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox11 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox6 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pic4 = New System.Windows.Forms.PictureBox()
        Me.pic3 = New System.Windows.Forms.PictureBox()
        Me.pic2 = New System.Windows.Forms.PictureBox()
        Me.pic1 = New System.Windows.Forms.PictureBox()
        Me.pic0 = New System.Windows.Forms.PictureBox()
        Me.pic43 = New System.Windows.Forms.PictureBox()
        Me.pic42 = New System.Windows.Forms.PictureBox()
        Me.pic41 = New System.Windows.Forms.PictureBox()
        Me.pic40 = New System.Windows.Forms.PictureBox()
        Me.pic34 = New System.Windows.Forms.PictureBox()
        Me.pic33 = New System.Windows.Forms.PictureBox()
        Me.pic32 = New System.Windows.Forms.PictureBox()
        Me.pic31 = New System.Windows.Forms.PictureBox()
        Me.pic30 = New System.Windows.Forms.PictureBox()
        Me.pic24 = New System.Windows.Forms.PictureBox()
        Me.pic23 = New System.Windows.Forms.PictureBox()
        Me.pic22 = New System.Windows.Forms.PictureBox()
        Me.pic21 = New System.Windows.Forms.PictureBox()
        Me.pic20 = New System.Windows.Forms.PictureBox()
        Me.pic14 = New System.Windows.Forms.PictureBox()
        Me.pic13 = New System.Windows.Forms.PictureBox()
        Me.pic12 = New System.Windows.Forms.PictureBox()
        Me.pic11 = New System.Windows.Forms.PictureBox()
        Me.pic10 = New System.Windows.Forms.PictureBox()
        Me.pic04 = New System.Windows.Forms.PictureBox()
        Me.pic03 = New System.Windows.Forms.PictureBox()
        Me.pic02 = New System.Windows.Forms.PictureBox()
        Me.pic01 = New System.Windows.Forms.PictureBox()
        Me.pic00 = New System.Windows.Forms.PictureBox()
        Me.pic44 = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip4.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox_settings.SuspendLayout()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(359, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetToolStripMenuItem, Me.ToolStripSeparator4, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ResetToolStripMenuItem
        '
        Me.ResetToolStripMenuItem.Name = "ResetToolStripMenuItem"
        Me.ResetToolStripMenuItem.Size = New System.Drawing.Size(102, 22)
        Me.ResetToolStripMenuItem.Text = "Reset"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(99, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(102, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlwaysOnTopToolStripMenuItem, Me.ToolStripSeparator1, Me.ShowPointsWindowToolStripMenuItem, Me.HidePointsWindowToolStripMenuItem})
        Me.ViewToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'AlwaysOnTopToolStripMenuItem
        '
        Me.AlwaysOnTopToolStripMenuItem.Name = "AlwaysOnTopToolStripMenuItem"
        Me.AlwaysOnTopToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.AlwaysOnTopToolStripMenuItem.Text = "Always on Top"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(183, 6)
        '
        'ShowPointsWindowToolStripMenuItem
        '
        Me.ShowPointsWindowToolStripMenuItem.Name = "ShowPointsWindowToolStripMenuItem"
        Me.ShowPointsWindowToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ShowPointsWindowToolStripMenuItem.Text = "Show Points Window"
        '
        'HidePointsWindowToolStripMenuItem
        '
        Me.HidePointsWindowToolStripMenuItem.Name = "HidePointsWindowToolStripMenuItem"
        Me.HidePointsWindowToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.HidePointsWindowToolStripMenuItem.Text = "Hide Points Window"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SoundsOnToolStripMenuItem, Me.ToolStripSeparator3, Me.AutoSendToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'SoundsOnToolStripMenuItem
        '
        Me.SoundsOnToolStripMenuItem.Name = "SoundsOnToolStripMenuItem"
        Me.SoundsOnToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.SoundsOnToolStripMenuItem.Text = "Sound"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(126, 6)
        '
        'AutoSendToolStripMenuItem
        '
        Me.AutoSendToolStripMenuItem.Name = "AutoSendToolStripMenuItem"
        Me.AutoSendToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.AutoSendToolStripMenuItem.Text = "Auto Send"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutBumpCardToolStripMenuItem, Me.ToolStripSeparator2, Me.HowToPlayToolStripMenuItem})
        Me.HelpToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutBumpCardToolStripMenuItem
        '
        Me.AboutBumpCardToolStripMenuItem.Name = "AboutBumpCardToolStripMenuItem"
        Me.AboutBumpCardToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.AboutBumpCardToolStripMenuItem.Text = "About Bump..."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(148, 6)
        '
        'HowToPlayToolStripMenuItem
        '
        Me.HowToPlayToolStripMenuItem.Name = "HowToPlayToolStripMenuItem"
        Me.HowToPlayToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.HowToPlayToolStripMenuItem.Text = "How to Play..."
        '
        'btnGet
        '
        Me.btnGet.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGet.Location = New System.Drawing.Point(12, 271)
        Me.btnGet.Name = "btnGet"
        Me.btnGet.Size = New System.Drawing.Size(57, 23)
        Me.btnGet.TabIndex = 2
        Me.btnGet.Text = "Get"
        Me.btnGet.UseVisualStyleBackColor = True
        '
        'btnSend
        '
        Me.btnSend.BackColor = System.Drawing.SystemColors.Control
        Me.btnSend.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSend.Location = New System.Drawing.Point(73, 271)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(57, 23)
        Me.btnSend.TabIndex = 3
        Me.btnSend.Text = "Send"
        Me.btnSend.UseVisualStyleBackColor = False
        '
        'btnBump
        '
        Me.btnBump.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBump.Location = New System.Drawing.Point(134, 271)
        Me.btnBump.Name = "btnBump"
        Me.btnBump.Size = New System.Drawing.Size(57, 23)
        Me.btnBump.TabIndex = 4
        Me.btnBump.Text = "Bump"
        Me.btnBump.UseVisualStyleBackColor = True
        '
        'btnRegister
        '
        Me.btnRegister.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRegister.Location = New System.Drawing.Point(12, 300)
        Me.btnRegister.Name = "btnRegister"
        Me.btnRegister.Size = New System.Drawing.Size(57, 23)
        Me.btnRegister.TabIndex = 1
        Me.btnRegister.Text = "Register"
        Me.btnRegister.UseVisualStyleBackColor = True
        '
        'btnWTG
        '
        Me.btnWTG.ContextMenuStrip = Me.ContextMenuStrip2
        Me.btnWTG.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWTG.Location = New System.Drawing.Point(12, 329)
        Me.btnWTG.Name = "btnWTG"
        Me.btnWTG.Size = New System.Drawing.Size(57, 23)
        Me.btnWTG.TabIndex = 36
        Me.btnWTG.TabStop = False
        Me.btnWTG.Text = "WTG"
        Me.btnWTG.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WTGDPWinnersToolStripMenuItem, Me.WTGWinnersToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(164, 48)
        '
        'WTGDPWinnersToolStripMenuItem
        '
        Me.WTGDPWinnersToolStripMenuItem.Name = "WTGDPWinnersToolStripMenuItem"
        Me.WTGDPWinnersToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.WTGDPWinnersToolStripMenuItem.Text = "WTG DP Winners"
        '
        'WTGWinnersToolStripMenuItem
        '
        Me.WTGWinnersToolStripMenuItem.Name = "WTGWinnersToolStripMenuItem"
        Me.WTGWinnersToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.WTGWinnersToolStripMenuItem.Text = "WTG Winners"
        '
        'btnGoodLuck
        '
        Me.btnGoodLuck.ContextMenuStrip = Me.ContextMenuStrip4
        Me.btnGoodLuck.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGoodLuck.Location = New System.Drawing.Point(73, 329)
        Me.btnGoodLuck.Name = "btnGoodLuck"
        Me.btnGoodLuck.Size = New System.Drawing.Size(57, 23)
        Me.btnGoodLuck.TabIndex = 37
        Me.btnGoodLuck.TabStop = False
        Me.btnGoodLuck.Text = "GLE"
        Me.btnGoodLuck.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip4
        '
        Me.ContextMenuStrip4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GLToolStripMenuItem, Me.TYToolStripMenuItem})
        Me.ContextMenuStrip4.Name = "ContextMenuStrip4"
        Me.ContextMenuStrip4.Size = New System.Drawing.Size(90, 48)
        '
        'GLToolStripMenuItem
        '
        Me.GLToolStripMenuItem.Name = "GLToolStripMenuItem"
        Me.GLToolStripMenuItem.Size = New System.Drawing.Size(89, 22)
        Me.GLToolStripMenuItem.Text = "GL"
        '
        'TYToolStripMenuItem
        '
        Me.TYToolStripMenuItem.Name = "TYToolStripMenuItem"
        Me.TYToolStripMenuItem.Size = New System.Drawing.Size(89, 22)
        Me.TYToolStripMenuItem.Text = "TY"
        '
        'btnTYHost
        '
        Me.btnTYHost.ContextMenuStrip = Me.ContextMenuStrip3
        Me.btnTYHost.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTYHost.Location = New System.Drawing.Point(134, 329)
        Me.btnTYHost.Name = "btnTYHost"
        Me.btnTYHost.Size = New System.Drawing.Size(57, 23)
        Me.btnTYHost.TabIndex = 38
        Me.btnTYHost.TabStop = False
        Me.btnTYHost.Text = "TY Host"
        Me.btnTYHost.UseMnemonic = False
        Me.btnTYHost.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AwwwwwToolStripMenuItem})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(128, 26)
        '
        'AwwwwwToolStripMenuItem
        '
        Me.AwwwwwToolStripMenuItem.Name = "AwwwwwToolStripMenuItem"
        Me.AwwwwwToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.AwwwwwToolStripMenuItem.Text = "Awwwww"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox1.Location = New System.Drawing.Point(146, 181)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox1.Size = New System.Drawing.Size(38, 38)
        Me.RichTextBox1.TabIndex = 39
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Visible = False
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.RichTextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RichTextBox2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(74, 301)
        Me.RichTextBox2.MaxLength = 50
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox2.Size = New System.Drawing.Size(117, 22)
        Me.RichTextBox2.TabIndex = 20
        Me.RichTextBox2.TabStop = False
        Me.RichTextBox2.Text = "Host"
        '
        'lblBumps
        '
        Me.lblBumps.BackColor = System.Drawing.SystemColors.Window
        Me.lblBumps.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBumps.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBumps.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblBumps.Location = New System.Drawing.Point(89, 374)
        Me.lblBumps.Name = "lblBumps"
        Me.lblBumps.Size = New System.Drawing.Size(25, 15)
        Me.lblBumps.TabIndex = 154
        Me.lblBumps.Text = "0"
        Me.lblBumps.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(80, 360)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(43, 13)
        Me.Label9.TabIndex = 153
        Me.Label9.Text = "Bumps"
        '
        'lblPoints
        '
        Me.lblPoints.BackColor = System.Drawing.SystemColors.Window
        Me.lblPoints.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPoints.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPoints.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblPoints.Location = New System.Drawing.Point(136, 374)
        Me.lblPoints.Name = "lblPoints"
        Me.lblPoints.Size = New System.Drawing.Size(52, 15)
        Me.lblPoints.TabIndex = 152
        Me.lblPoints.Text = "0"
        Me.lblPoints.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(142, 360)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 13)
        Me.Label6.TabIndex = 151
        Me.Label6.Text = "Points"
        '
        'lblRound
        '
        Me.lblRound.BackColor = System.Drawing.SystemColors.Window
        Me.lblRound.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRound.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRound.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRound.Location = New System.Drawing.Point(28, 374)
        Me.lblRound.Name = "lblRound"
        Me.lblRound.Size = New System.Drawing.Size(25, 15)
        Me.lblRound.TabIndex = 150
        Me.lblRound.Text = "0"
        Me.lblRound.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 360)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 149
        Me.Label2.Text = "Round"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Bump Card"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutBumpToolStripMenuItem, Me.ExitToolStripMenuItem1, Me.ExitToolStripMenuItem2})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(143, 54)
        '
        'AboutBumpToolStripMenuItem
        '
        Me.AboutBumpToolStripMenuItem.Name = "AboutBumpToolStripMenuItem"
        Me.AboutBumpToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.AboutBumpToolStripMenuItem.Text = "About Bump"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(139, 6)
        '
        'ExitToolStripMenuItem2
        '
        Me.ExitToolStripMenuItem2.Name = "ExitToolStripMenuItem2"
        Me.ExitToolStripMenuItem2.Size = New System.Drawing.Size(142, 22)
        Me.ExitToolStripMenuItem2.Text = "Exit"
        '
        'Timer1
        '
        Me.Timer1.Interval = 750
        '
        'NamesChanged
        '
        Me.NamesChanged.Location = New System.Drawing.Point(503, 333)
        Me.NamesChanged.Name = "NamesChanged"
        Me.NamesChanged.Size = New System.Drawing.Size(46, 46)
        Me.NamesChanged.TabIndex = 156
        Me.NamesChanged.UseCompatibleStateImageBehavior = False
        Me.NamesChanged.View = System.Windows.Forms.View.Details
        Me.NamesChanged.Visible = False
        '
        'NamesToChange
        '
        Me.NamesToChange.Location = New System.Drawing.Point(503, 380)
        Me.NamesToChange.Name = "NamesToChange"
        Me.NamesToChange.Size = New System.Drawing.Size(46, 46)
        Me.NamesToChange.TabIndex = 157
        Me.NamesToChange.UseCompatibleStateImageBehavior = False
        Me.NamesToChange.View = System.Windows.Forms.View.Details
        Me.NamesToChange.Visible = False
        '
        'GroupBox_settings
        '
        Me.GroupBox_settings.Controls.Add(Me.PictureBox30)
        Me.GroupBox_settings.Controls.Add(Me.PictureBox29)
        Me.GroupBox_settings.Controls.Add(Me.PictureBox28)
        Me.GroupBox_settings.Controls.Add(Me.PictureBox27)
        Me.GroupBox_settings.Controls.Add(Me.lblBully)
        Me.GroupBox_settings.Controls.Add(Me.PictureBox26)
        Me.GroupBox_settings.Controls.Add(Me.RichTextBox12)
        Me.GroupBox_settings.Controls.Add(Me.PictureBox6)
        Me.GroupBox_settings.Controls.Add(Me.RichTextBox10)
        Me.GroupBox_settings.Controls.Add(Me.PictureBox5)
        Me.GroupBox_settings.Controls.Add(Me.RichTextBox9)
        Me.GroupBox_settings.Controls.Add(Me.RichTextBox8)
        Me.GroupBox_settings.Controls.Add(Me.PictureBox4)
        Me.GroupBox_settings.Controls.Add(Me.RichTextBox7)
        Me.GroupBox_settings.Controls.Add(Me.RichTextBox11)
        Me.GroupBox_settings.Controls.Add(Me.RichTextBox6)
        Me.GroupBox_settings.Controls.Add(Me.RichTextBox3)
        Me.GroupBox_settings.Controls.Add(Me.RichTextBox5)
        Me.GroupBox_settings.Controls.Add(Me.RichTextBox4)
        Me.GroupBox_settings.Controls.Add(Me.PictureBox1)
        Me.GroupBox_settings.Location = New System.Drawing.Point(204, 17)
        Me.GroupBox_settings.Name = "GroupBox_settings"
        Me.GroupBox_settings.Size = New System.Drawing.Size(155, 386)
        Me.GroupBox_settings.TabIndex = 158
        Me.GroupBox_settings.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.BackColor = System.Drawing.SystemColors.Window
        Me.PictureBox30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox30.Image = My.Resources.Resources.rainbowMarble
        Me.PictureBox30.Location = New System.Drawing.Point(17, 22)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox30.TabIndex = 159
        Me.PictureBox30.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.SystemColors.Window
        Me.PictureBox29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox29.Image = My.Resources.Resources.redMarble
        Me.PictureBox29.Location = New System.Drawing.Point(17, 58)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox29.TabIndex = 160
        Me.PictureBox29.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.SystemColors.Window
        Me.PictureBox28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox28.Image = My.Resources.Resources.greenMarble
        Me.PictureBox28.Location = New System.Drawing.Point(17, 94)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox28.TabIndex = 161
        Me.PictureBox28.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BackColor = System.Drawing.SystemColors.Window
        Me.PictureBox27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox27.Image = My.Resources.Resources.blueMarble
        Me.PictureBox27.Location = New System.Drawing.Point(17, 130)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox27.TabIndex = 162
        Me.PictureBox27.TabStop = False
        '
        'lblBully
        '
        Me.lblBully.BackColor = System.Drawing.SystemColors.Control
        Me.lblBully.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBully.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblBully.Location = New System.Drawing.Point(89, 315)
        Me.lblBully.Name = "lblBully"
        Me.lblBully.Size = New System.Drawing.Size(25, 15)
        Me.lblBully.TabIndex = 178
        Me.lblBully.Text = "0"
        '
        'PictureBox26
        '
        Me.PictureBox26.BackColor = System.Drawing.SystemColors.Window
        Me.PictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox26.Image = My.Resources.Resources.purpleMarble
        Me.PictureBox26.Location = New System.Drawing.Point(17, 166)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox26.TabIndex = 163
        Me.PictureBox26.TabStop = False
        '
        'RichTextBox12
        '
        Me.RichTextBox12.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox12.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox12.Location = New System.Drawing.Point(16, 348)
        Me.RichTextBox12.Name = "RichTextBox12"
        Me.RichTextBox12.ReadOnly = True
        Me.RichTextBox12.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox12.Size = New System.Drawing.Size(130, 34)
        Me.RichTextBox12.TabIndex = 177
        Me.RichTextBox12.TabStop = False
        Me.RichTextBox12.Text = "5 Marbles Same Color Except Black 2500 Points"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.SystemColors.Window
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox6.Image = My.Resources.Resources.yellowMarble
        Me.PictureBox6.Location = New System.Drawing.Point(17, 202)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 164
        Me.PictureBox6.TabStop = False
        '
        'RichTextBox10
        '
        Me.RichTextBox10.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox10.Location = New System.Drawing.Point(60, 315)
        Me.RichTextBox10.Name = "RichTextBox10"
        Me.RichTextBox10.ReadOnly = True
        Me.RichTextBox10.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox10.Size = New System.Drawing.Size(88, 32)
        Me.RichTextBox10.TabIndex = 176
        Me.RichTextBox10.TabStop = False
        Me.RichTextBox10.Text = "Bully" & Global.Microsoft.VisualBasic.ChrW(10) & "Steals Marbles"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.SystemColors.Window
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox5.Image = My.Resources.Resources.orangeMarble
        Me.PictureBox5.Location = New System.Drawing.Point(17, 238)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 165
        Me.PictureBox5.TabStop = False
        '
        'RichTextBox9
        '
        Me.RichTextBox9.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox9.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox9.Location = New System.Drawing.Point(60, 277)
        Me.RichTextBox9.Name = "RichTextBox9"
        Me.RichTextBox9.ReadOnly = True
        Me.RichTextBox9.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox9.Size = New System.Drawing.Size(88, 32)
        Me.RichTextBox9.TabIndex = 174
        Me.RichTextBox9.TabStop = False
        Me.RichTextBox9.Text = "Black Marble" & Global.Microsoft.VisualBasic.ChrW(10) & "Blocks Rows"
        '
        'RichTextBox8
        '
        Me.RichTextBox8.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox8.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox8.Location = New System.Drawing.Point(60, 243)
        Me.RichTextBox8.Name = "RichTextBox8"
        Me.RichTextBox8.ReadOnly = True
        Me.RichTextBox8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox8.Size = New System.Drawing.Size(88, 33)
        Me.RichTextBox8.TabIndex = 173
        Me.RichTextBox8.TabStop = False
        Me.RichTextBox8.Text = "Orange Marble" & Global.Microsoft.VisualBasic.ChrW(10) & "250 Points"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.SystemColors.Window
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Image = My.Resources.Resources.blackMarble
        Me.PictureBox4.Location = New System.Drawing.Point(17, 274)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 166
        Me.PictureBox4.TabStop = False
        '
        'RichTextBox7
        '
        Me.RichTextBox7.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox7.Location = New System.Drawing.Point(60, 207)
        Me.RichTextBox7.Name = "RichTextBox7"
        Me.RichTextBox7.ReadOnly = True
        Me.RichTextBox7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox7.Size = New System.Drawing.Size(88, 32)
        Me.RichTextBox7.TabIndex = 172
        Me.RichTextBox7.TabStop = False
        Me.RichTextBox7.Text = "Yellow Marble" & Global.Microsoft.VisualBasic.ChrW(10) & "300 Points"
        '
        'RichTextBox11
        '
        Me.RichTextBox11.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox11.Location = New System.Drawing.Point(60, 20)
        Me.RichTextBox11.Name = "RichTextBox11"
        Me.RichTextBox11.ReadOnly = True
        Me.RichTextBox11.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox11.Size = New System.Drawing.Size(88, 42)
        Me.RichTextBox11.TabIndex = 167
        Me.RichTextBox11.TabStop = False
        Me.RichTextBox11.Text = "Rainbow Marble" & Global.Microsoft.VisualBasic.ChrW(10) & "Plays Any Color" & Global.Microsoft.VisualBasic.ChrW(10) & "1000 Points"
        '
        'RichTextBox6
        '
        Me.RichTextBox6.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox6.Location = New System.Drawing.Point(60, 171)
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.ReadOnly = True
        Me.RichTextBox6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox6.Size = New System.Drawing.Size(88, 32)
        Me.RichTextBox6.TabIndex = 171
        Me.RichTextBox6.TabStop = False
        Me.RichTextBox6.Text = "Purple Marble" & Global.Microsoft.VisualBasic.ChrW(10) & "350 Points"
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox3.Location = New System.Drawing.Point(60, 63)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.ReadOnly = True
        Me.RichTextBox3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox3.Size = New System.Drawing.Size(88, 33)
        Me.RichTextBox3.TabIndex = 168
        Me.RichTextBox3.TabStop = False
        Me.RichTextBox3.Text = "Red Marble" & Global.Microsoft.VisualBasic.ChrW(10) & "500 Points"
        '
        'RichTextBox5
        '
        Me.RichTextBox5.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox5.Location = New System.Drawing.Point(60, 135)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.ReadOnly = True
        Me.RichTextBox5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox5.Size = New System.Drawing.Size(88, 33)
        Me.RichTextBox5.TabIndex = 170
        Me.RichTextBox5.TabStop = False
        Me.RichTextBox5.Text = "Blue Marble" & Global.Microsoft.VisualBasic.ChrW(10) & "400 Points"
        '
        'RichTextBox4
        '
        Me.RichTextBox4.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox4.Location = New System.Drawing.Point(60, 99)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.ReadOnly = True
        Me.RichTextBox4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox4.Size = New System.Drawing.Size(88, 33)
        Me.RichTextBox4.TabIndex = 169
        Me.RichTextBox4.TabStop = False
        Me.RichTextBox4.Text = "Green Marble" & Global.Microsoft.VisualBasic.ChrW(10) & "450 Points"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Window
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = My.Resources.Resources.bully
        Me.PictureBox1.Location = New System.Drawing.Point(17, 310)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(37, 37)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 175
        Me.PictureBox1.TabStop = False
        '
        'pic4
        '
        Me.pic4.BackColor = System.Drawing.SystemColors.Control
        Me.pic4.Enabled = False
        Me.pic4.Image = My.Resources.Resources.purpleMarble
        Me.pic4.Location = New System.Drawing.Point(154, 226)
        Me.pic4.Name = "pic4"
        Me.pic4.Size = New System.Drawing.Size(35, 35)
        Me.pic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic4.TabIndex = 30
        Me.pic4.TabStop = False
        '
        'pic3
        '
        Me.pic3.BackColor = System.Drawing.SystemColors.Control
        Me.pic3.Enabled = False
        Me.pic3.Image = My.Resources.Resources.blueMarble
        Me.pic3.Location = New System.Drawing.Point(119, 226)
        Me.pic3.Name = "pic3"
        Me.pic3.Size = New System.Drawing.Size(35, 35)
        Me.pic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic3.TabIndex = 29
        Me.pic3.TabStop = False
        '
        'pic2
        '
        Me.pic2.BackColor = System.Drawing.SystemColors.Control
        Me.pic2.Enabled = False
        Me.pic2.Image = My.Resources.Resources.greenMarble
        Me.pic2.Location = New System.Drawing.Point(84, 226)
        Me.pic2.Name = "pic2"
        Me.pic2.Size = New System.Drawing.Size(35, 35)
        Me.pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic2.TabIndex = 28
        Me.pic2.TabStop = False
        '
        'pic1
        '
        Me.pic1.BackColor = System.Drawing.SystemColors.Control
        Me.pic1.Enabled = False
        Me.pic1.Image = My.Resources.Resources.yellowMarble
        Me.pic1.Location = New System.Drawing.Point(49, 226)
        Me.pic1.Name = "pic1"
        Me.pic1.Size = New System.Drawing.Size(35, 35)
        Me.pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic1.TabIndex = 27
        Me.pic1.TabStop = False
        '
        'pic0
        '
        Me.pic0.BackColor = System.Drawing.SystemColors.Control
        Me.pic0.Enabled = False
        Me.pic0.Image = My.Resources.Resources.redMarble
        Me.pic0.Location = New System.Drawing.Point(14, 226)
        Me.pic0.Name = "pic0"
        Me.pic0.Size = New System.Drawing.Size(35, 35)
        Me.pic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic0.TabIndex = 26
        Me.pic0.TabStop = False
        '
        'pic43
        '
        Me.pic43.BackColor = System.Drawing.SystemColors.Window
        Me.pic43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic43.Location = New System.Drawing.Point(119, 179)
        Me.pic43.Name = "pic43"
        Me.pic43.Size = New System.Drawing.Size(35, 35)
        Me.pic43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic43.TabIndex = 24
        Me.pic43.TabStop = False
        '
        'pic42
        '
        Me.pic42.BackColor = System.Drawing.SystemColors.Window
        Me.pic42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic42.Location = New System.Drawing.Point(84, 179)
        Me.pic42.Name = "pic42"
        Me.pic42.Size = New System.Drawing.Size(35, 35)
        Me.pic42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic42.TabIndex = 23
        Me.pic42.TabStop = False
        '
        'pic41
        '
        Me.pic41.BackColor = System.Drawing.SystemColors.Window
        Me.pic41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic41.Location = New System.Drawing.Point(49, 179)
        Me.pic41.Name = "pic41"
        Me.pic41.Size = New System.Drawing.Size(35, 35)
        Me.pic41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic41.TabIndex = 22
        Me.pic41.TabStop = False
        '
        'pic40
        '
        Me.pic40.BackColor = System.Drawing.SystemColors.Window
        Me.pic40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic40.Location = New System.Drawing.Point(14, 179)
        Me.pic40.Name = "pic40"
        Me.pic40.Size = New System.Drawing.Size(35, 35)
        Me.pic40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic40.TabIndex = 21
        Me.pic40.TabStop = False
        '
        'pic34
        '
        Me.pic34.BackColor = System.Drawing.SystemColors.Window
        Me.pic34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic34.Location = New System.Drawing.Point(154, 144)
        Me.pic34.Name = "pic34"
        Me.pic34.Size = New System.Drawing.Size(35, 35)
        Me.pic34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic34.TabIndex = 20
        Me.pic34.TabStop = False
        '
        'pic33
        '
        Me.pic33.BackColor = System.Drawing.SystemColors.Window
        Me.pic33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic33.Location = New System.Drawing.Point(119, 144)
        Me.pic33.Name = "pic33"
        Me.pic33.Size = New System.Drawing.Size(35, 35)
        Me.pic33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic33.TabIndex = 19
        Me.pic33.TabStop = False
        '
        'pic32
        '
        Me.pic32.BackColor = System.Drawing.SystemColors.Window
        Me.pic32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic32.Location = New System.Drawing.Point(84, 144)
        Me.pic32.Name = "pic32"
        Me.pic32.Size = New System.Drawing.Size(35, 35)
        Me.pic32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic32.TabIndex = 18
        Me.pic32.TabStop = False
        '
        'pic31
        '
        Me.pic31.BackColor = System.Drawing.SystemColors.Window
        Me.pic31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic31.Location = New System.Drawing.Point(49, 144)
        Me.pic31.Name = "pic31"
        Me.pic31.Size = New System.Drawing.Size(35, 35)
        Me.pic31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic31.TabIndex = 17
        Me.pic31.TabStop = False
        '
        'pic30
        '
        Me.pic30.BackColor = System.Drawing.SystemColors.Window
        Me.pic30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic30.Location = New System.Drawing.Point(14, 144)
        Me.pic30.Name = "pic30"
        Me.pic30.Size = New System.Drawing.Size(35, 35)
        Me.pic30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic30.TabIndex = 16
        Me.pic30.TabStop = False
        '
        'pic24
        '
        Me.pic24.BackColor = System.Drawing.SystemColors.Window
        Me.pic24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic24.Location = New System.Drawing.Point(154, 109)
        Me.pic24.Name = "pic24"
        Me.pic24.Size = New System.Drawing.Size(35, 35)
        Me.pic24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic24.TabIndex = 15
        Me.pic24.TabStop = False
        '
        'pic23
        '
        Me.pic23.BackColor = System.Drawing.SystemColors.Window
        Me.pic23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic23.Location = New System.Drawing.Point(119, 109)
        Me.pic23.Name = "pic23"
        Me.pic23.Size = New System.Drawing.Size(35, 35)
        Me.pic23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic23.TabIndex = 14
        Me.pic23.TabStop = False
        '
        'pic22
        '
        Me.pic22.BackColor = System.Drawing.SystemColors.Window
        Me.pic22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic22.Location = New System.Drawing.Point(84, 109)
        Me.pic22.Name = "pic22"
        Me.pic22.Size = New System.Drawing.Size(35, 35)
        Me.pic22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic22.TabIndex = 13
        Me.pic22.TabStop = False
        '
        'pic21
        '
        Me.pic21.BackColor = System.Drawing.SystemColors.Window
        Me.pic21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic21.Location = New System.Drawing.Point(49, 109)
        Me.pic21.Name = "pic21"
        Me.pic21.Size = New System.Drawing.Size(35, 35)
        Me.pic21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic21.TabIndex = 12
        Me.pic21.TabStop = False
        '
        'pic20
        '
        Me.pic20.BackColor = System.Drawing.SystemColors.Window
        Me.pic20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic20.Location = New System.Drawing.Point(14, 109)
        Me.pic20.Name = "pic20"
        Me.pic20.Size = New System.Drawing.Size(35, 35)
        Me.pic20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic20.TabIndex = 11
        Me.pic20.TabStop = False
        '
        'pic14
        '
        Me.pic14.BackColor = System.Drawing.SystemColors.Window
        Me.pic14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic14.Location = New System.Drawing.Point(154, 74)
        Me.pic14.Name = "pic14"
        Me.pic14.Size = New System.Drawing.Size(35, 35)
        Me.pic14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic14.TabIndex = 10
        Me.pic14.TabStop = False
        '
        'pic13
        '
        Me.pic13.BackColor = System.Drawing.SystemColors.Window
        Me.pic13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic13.Location = New System.Drawing.Point(119, 74)
        Me.pic13.Name = "pic13"
        Me.pic13.Size = New System.Drawing.Size(35, 35)
        Me.pic13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic13.TabIndex = 9
        Me.pic13.TabStop = False
        '
        'pic12
        '
        Me.pic12.BackColor = System.Drawing.SystemColors.Window
        Me.pic12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic12.Location = New System.Drawing.Point(84, 74)
        Me.pic12.Name = "pic12"
        Me.pic12.Size = New System.Drawing.Size(35, 35)
        Me.pic12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic12.TabIndex = 8
        Me.pic12.TabStop = False
        '
        'pic11
        '
        Me.pic11.BackColor = System.Drawing.SystemColors.Window
        Me.pic11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic11.Location = New System.Drawing.Point(49, 74)
        Me.pic11.Name = "pic11"
        Me.pic11.Size = New System.Drawing.Size(35, 35)
        Me.pic11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic11.TabIndex = 7
        Me.pic11.TabStop = False
        '
        'pic10
        '
        Me.pic10.BackColor = System.Drawing.SystemColors.Window
        Me.pic10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic10.Location = New System.Drawing.Point(14, 74)
        Me.pic10.Name = "pic10"
        Me.pic10.Size = New System.Drawing.Size(35, 35)
        Me.pic10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic10.TabIndex = 6
        Me.pic10.TabStop = False
        '
        'pic04
        '
        Me.pic04.BackColor = System.Drawing.SystemColors.Window
        Me.pic04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic04.Location = New System.Drawing.Point(154, 39)
        Me.pic04.Name = "pic04"
        Me.pic04.Size = New System.Drawing.Size(35, 35)
        Me.pic04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic04.TabIndex = 5
        Me.pic04.TabStop = False
        '
        'pic03
        '
        Me.pic03.BackColor = System.Drawing.SystemColors.Window
        Me.pic03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic03.Location = New System.Drawing.Point(119, 39)
        Me.pic03.Name = "pic03"
        Me.pic03.Size = New System.Drawing.Size(35, 35)
        Me.pic03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic03.TabIndex = 4
        Me.pic03.TabStop = False
        '
        'pic02
        '
        Me.pic02.BackColor = System.Drawing.SystemColors.Window
        Me.pic02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic02.Location = New System.Drawing.Point(84, 39)
        Me.pic02.Name = "pic02"
        Me.pic02.Size = New System.Drawing.Size(35, 35)
        Me.pic02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic02.TabIndex = 3
        Me.pic02.TabStop = False
        '
        'pic01
        '
        Me.pic01.BackColor = System.Drawing.SystemColors.Window
        Me.pic01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic01.Location = New System.Drawing.Point(49, 39)
        Me.pic01.Name = "pic01"
        Me.pic01.Size = New System.Drawing.Size(35, 35)
        Me.pic01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic01.TabIndex = 2
        Me.pic01.TabStop = False
        '
        'pic00
        '
        Me.pic00.BackColor = System.Drawing.SystemColors.Window
        Me.pic00.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic00.Location = New System.Drawing.Point(14, 39)
        Me.pic00.Name = "pic00"
        Me.pic00.Size = New System.Drawing.Size(35, 35)
        Me.pic00.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic00.TabIndex = 1
        Me.pic00.TabStop = False
        '
        'pic44
        '
        Me.pic44.BackColor = System.Drawing.SystemColors.Window
        Me.pic44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic44.Location = New System.Drawing.Point(154, 179)
        Me.pic44.Name = "pic44"
        Me.pic44.Size = New System.Drawing.Size(35, 35)
        Me.pic44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic44.TabIndex = 25
        Me.pic44.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.BackColor = System.Drawing.SystemColors.Window
        Me.PictureBox31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox31.Enabled = False
        Me.PictureBox31.Location = New System.Drawing.Point(18, 181)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(38, 38)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox31.TabIndex = 155
        Me.PictureBox31.TabStop = False
        Me.PictureBox31.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(359, 401)
        Me.Controls.Add(Me.NamesToChange)
        Me.Controls.Add(Me.NamesChanged)
        Me.Controls.Add(Me.lblBumps)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lblPoints)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblRound)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.btnTYHost)
        Me.Controls.Add(Me.btnGoodLuck)
        Me.Controls.Add(Me.btnWTG)
        Me.Controls.Add(Me.btnRegister)
        Me.Controls.Add(Me.btnBump)
        Me.Controls.Add(Me.btnSend)
        Me.Controls.Add(Me.btnGet)
        Me.Controls.Add(Me.pic4)
        Me.Controls.Add(Me.pic3)
        Me.Controls.Add(Me.pic2)
        Me.Controls.Add(Me.pic1)
        Me.Controls.Add(Me.pic0)
        Me.Controls.Add(Me.pic43)
        Me.Controls.Add(Me.pic42)
        Me.Controls.Add(Me.pic41)
        Me.Controls.Add(Me.pic40)
        Me.Controls.Add(Me.pic34)
        Me.Controls.Add(Me.pic33)
        Me.Controls.Add(Me.pic32)
        Me.Controls.Add(Me.pic31)
        Me.Controls.Add(Me.pic30)
        Me.Controls.Add(Me.pic24)
        Me.Controls.Add(Me.pic23)
        Me.Controls.Add(Me.pic22)
        Me.Controls.Add(Me.pic21)
        Me.Controls.Add(Me.pic20)
        Me.Controls.Add(Me.pic14)
        Me.Controls.Add(Me.pic13)
        Me.Controls.Add(Me.pic12)
        Me.Controls.Add(Me.pic11)
        Me.Controls.Add(Me.pic10)
        Me.Controls.Add(Me.pic04)
        Me.Controls.Add(Me.pic03)
        Me.Controls.Add(Me.pic02)
        Me.Controls.Add(Me.pic01)
        Me.Controls.Add(Me.pic00)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.pic44)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.PictureBox31)
        Me.Controls.Add(Me.GroupBox_settings)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Mini Bump Card v1.04"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip4.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox_settings.ResumeLayout(False)
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
