namespace Bump_Card
{
    public partial class Form1 : System.Windows.Forms.Form
    {

        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(Form1));
            this.MenuStrip1 = new System.Windows.Forms.MenuStrip();
            this.FileToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.ResetToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.ToolStripSeparator4 = new System.Windows.Forms.ToolStripSeparator();
            this.ExitToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.ViewToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.AlwaysOnTopToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.ToolStripSeparator1 = new System.Windows.Forms.ToolStripSeparator();
            this.ShowPointsWindowToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.HidePointsWindowToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.ToolsToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.SoundsOnToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.ToolStripSeparator3 = new System.Windows.Forms.ToolStripSeparator();
            this.AutoSendToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.HelpToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.AboutBumpCardToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.ToolStripSeparator2 = new System.Windows.Forms.ToolStripSeparator();
            this.HowToPlayToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.btnGet = new System.Windows.Forms.Button();
            this.btnSend = new System.Windows.Forms.Button();
            this.btnBump = new System.Windows.Forms.Button();
            this.btnRegister = new System.Windows.Forms.Button();
            this.btnWTG = new System.Windows.Forms.Button();
            this.ContextMenuStrip2 = new System.Windows.Forms.ContextMenuStrip(this.components);
            this.WTGDPWinnersToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.WTGWinnersToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.btnGoodLuck = new System.Windows.Forms.Button();
            this.ContextMenuStrip4 = new System.Windows.Forms.ContextMenuStrip(this.components);
            this.GLToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.TYToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.btnTYHost = new System.Windows.Forms.Button();
            this.ContextMenuStrip3 = new System.Windows.Forms.ContextMenuStrip(this.components);
            this.AwwwwwToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.RichTextBox1 = new System.Windows.Forms.RichTextBox();
            this.RichTextBox2 = new System.Windows.Forms.RichTextBox();
            this.lblBumps = new System.Windows.Forms.Label();
            this.Label9 = new System.Windows.Forms.Label();
            this.lblPoints = new System.Windows.Forms.Label();
            this.Label6 = new System.Windows.Forms.Label();
            this.lblRound = new System.Windows.Forms.Label();
            this.Label2 = new System.Windows.Forms.Label();
            this.NotifyIcon1 = new System.Windows.Forms.NotifyIcon(this.components);
            this.ContextMenuStrip1 = new System.Windows.Forms.ContextMenuStrip(this.components);
            this.AboutBumpToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.ExitToolStripMenuItem1 = new System.Windows.Forms.ToolStripSeparator();
            this.ExitToolStripMenuItem2 = new System.Windows.Forms.ToolStripMenuItem();
            this.Timer1 = new System.Windows.Forms.Timer(this.components);
            this.NamesChanged = new System.Windows.Forms.ListView();
            this.NamesToChange = new System.Windows.Forms.ListView();
            this.GroupBox_settings = new System.Windows.Forms.GroupBox();
            this.RichTextBox12 = new System.Windows.Forms.RichTextBox();
            this.RichTextBox10 = new System.Windows.Forms.RichTextBox();
            this.RichTextBox9 = new System.Windows.Forms.RichTextBox();
            this.RichTextBox8 = new System.Windows.Forms.RichTextBox();
            this.RichTextBox7 = new System.Windows.Forms.RichTextBox();
            this.RichTextBox6 = new System.Windows.Forms.RichTextBox();
            this.RichTextBox5 = new System.Windows.Forms.RichTextBox();
            this.RichTextBox4 = new System.Windows.Forms.RichTextBox();
            this.RichTextBox3 = new System.Windows.Forms.RichTextBox();
            this.RichTextBox11 = new System.Windows.Forms.RichTextBox();
            this.lblBully = new System.Windows.Forms.Label();
            this.PictureBox1 = new System.Windows.Forms.PictureBox();
            this.PictureBox4 = new System.Windows.Forms.PictureBox();
            this.PictureBox5 = new System.Windows.Forms.PictureBox();
            this.PictureBox6 = new System.Windows.Forms.PictureBox();
            this.PictureBox26 = new System.Windows.Forms.PictureBox();
            this.PictureBox27 = new System.Windows.Forms.PictureBox();
            this.PictureBox28 = new System.Windows.Forms.PictureBox();
            this.PictureBox29 = new System.Windows.Forms.PictureBox();
            this.PictureBox30 = new System.Windows.Forms.PictureBox();
            this.pic4 = new System.Windows.Forms.PictureBox();
            this.pic3 = new System.Windows.Forms.PictureBox();
            this.pic2 = new System.Windows.Forms.PictureBox();
            this.pic1 = new System.Windows.Forms.PictureBox();
            this.pic0 = new System.Windows.Forms.PictureBox();
            this.pic43 = new System.Windows.Forms.PictureBox();
            this.pic42 = new System.Windows.Forms.PictureBox();
            this.pic41 = new System.Windows.Forms.PictureBox();
            this.pic40 = new System.Windows.Forms.PictureBox();
            this.pic34 = new System.Windows.Forms.PictureBox();
            this.pic33 = new System.Windows.Forms.PictureBox();
            this.pic32 = new System.Windows.Forms.PictureBox();
            this.pic31 = new System.Windows.Forms.PictureBox();
            this.pic30 = new System.Windows.Forms.PictureBox();
            this.pic24 = new System.Windows.Forms.PictureBox();
            this.pic23 = new System.Windows.Forms.PictureBox();
            this.pic22 = new System.Windows.Forms.PictureBox();
            this.pic21 = new System.Windows.Forms.PictureBox();
            this.pic20 = new System.Windows.Forms.PictureBox();
            this.pic14 = new System.Windows.Forms.PictureBox();
            this.pic13 = new System.Windows.Forms.PictureBox();
            this.pic12 = new System.Windows.Forms.PictureBox();
            this.pic11 = new System.Windows.Forms.PictureBox();
            this.pic10 = new System.Windows.Forms.PictureBox();
            this.pic04 = new System.Windows.Forms.PictureBox();
            this.pic03 = new System.Windows.Forms.PictureBox();
            this.pic02 = new System.Windows.Forms.PictureBox();
            this.pic01 = new System.Windows.Forms.PictureBox();
            this.pic00 = new System.Windows.Forms.PictureBox();
            this.pic44 = new System.Windows.Forms.PictureBox();
            this.PictureBox31 = new System.Windows.Forms.PictureBox();
            this.MenuStrip1.SuspendLayout();
            this.ContextMenuStrip2.SuspendLayout();
            this.ContextMenuStrip4.SuspendLayout();
            this.ContextMenuStrip3.SuspendLayout();
            this.ContextMenuStrip1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox4).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox5).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox6).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox26).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox27).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox28).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox29).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox30).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic4).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic3).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic2).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic0).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic43).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic42).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic41).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic40).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic34).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic33).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic32).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic31).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic30).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic24).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic23).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic22).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic21).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic20).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic14).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic13).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic12).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic11).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic10).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic04).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic03).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic02).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic01).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic00).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.pic44).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox31).BeginInit();
            this.SuspendLayout();
            // 
            // MenuStrip1
            // 
            this.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption;
            this.MenuStrip1.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.MenuStrip1.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.FileToolStripMenuItem,
            this.ViewToolStripMenuItem,
            this.ToolsToolStripMenuItem,
            this.HelpToolStripMenuItem});
            this.MenuStrip1.Location = new System.Drawing.Point(0, 0);
            this.MenuStrip1.Name = "MenuStrip1";
            this.MenuStrip1.Size = new System.Drawing.Size(425, 24);
            this.MenuStrip1.TabIndex = 0;
            this.MenuStrip1.Text = "MenuStrip1";
            // 
            // FileToolStripMenuItem
            // 
            this.FileToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.ResetToolStripMenuItem,
            this.ToolStripSeparator4,
            this.ExitToolStripMenuItem});
            this.FileToolStripMenuItem.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.FileToolStripMenuItem.Name = "FileToolStripMenuItem";
            this.FileToolStripMenuItem.Size = new System.Drawing.Size(37, 20);
            this.FileToolStripMenuItem.Text = "File";
            // 
            // ResetToolStripMenuItem
            // 
            this.ResetToolStripMenuItem.Name = "ResetToolStripMenuItem";
            this.ResetToolStripMenuItem.Size = new System.Drawing.Size(102, 22);
            this.ResetToolStripMenuItem.Text = "Reset";
            // 
            // ToolStripSeparator4
            // 
            this.ToolStripSeparator4.Name = "ToolStripSeparator4";
            this.ToolStripSeparator4.Size = new System.Drawing.Size(99, 6);
            // 
            // ExitToolStripMenuItem
            // 
            this.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem";
            this.ExitToolStripMenuItem.Size = new System.Drawing.Size(102, 22);
            this.ExitToolStripMenuItem.Text = "Exit";
            // 
            // ViewToolStripMenuItem
            // 
            this.ViewToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.AlwaysOnTopToolStripMenuItem,
            this.ToolStripSeparator1,
            this.ShowPointsWindowToolStripMenuItem,
            this.HidePointsWindowToolStripMenuItem});
            this.ViewToolStripMenuItem.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem";
            this.ViewToolStripMenuItem.Size = new System.Drawing.Size(44, 20);
            this.ViewToolStripMenuItem.Text = "View";
            // 
            // AlwaysOnTopToolStripMenuItem
            // 
            this.AlwaysOnTopToolStripMenuItem.Name = "AlwaysOnTopToolStripMenuItem";
            this.AlwaysOnTopToolStripMenuItem.Size = new System.Drawing.Size(186, 22);
            this.AlwaysOnTopToolStripMenuItem.Text = "Always on Top";
            // 
            // ToolStripSeparator1
            // 
            this.ToolStripSeparator1.Name = "ToolStripSeparator1";
            this.ToolStripSeparator1.Size = new System.Drawing.Size(183, 6);
            // 
            // ShowPointsWindowToolStripMenuItem
            // 
            this.ShowPointsWindowToolStripMenuItem.Name = "ShowPointsWindowToolStripMenuItem";
            this.ShowPointsWindowToolStripMenuItem.Size = new System.Drawing.Size(186, 22);
            this.ShowPointsWindowToolStripMenuItem.Text = "Show Points Window";
            // 
            // HidePointsWindowToolStripMenuItem
            // 
            this.HidePointsWindowToolStripMenuItem.Name = "HidePointsWindowToolStripMenuItem";
            this.HidePointsWindowToolStripMenuItem.Size = new System.Drawing.Size(186, 22);
            this.HidePointsWindowToolStripMenuItem.Text = "Hide Points Window";
            // 
            // ToolsToolStripMenuItem
            // 
            this.ToolsToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.SoundsOnToolStripMenuItem,
            this.ToolStripSeparator3,
            this.AutoSendToolStripMenuItem});
            this.ToolsToolStripMenuItem.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem";
            this.ToolsToolStripMenuItem.Size = new System.Drawing.Size(48, 20);
            this.ToolsToolStripMenuItem.Text = "Tools";
            // 
            // SoundsOnToolStripMenuItem
            // 
            this.SoundsOnToolStripMenuItem.Name = "SoundsOnToolStripMenuItem";
            this.SoundsOnToolStripMenuItem.Size = new System.Drawing.Size(129, 22);
            this.SoundsOnToolStripMenuItem.Text = "Sound";
            // 
            // ToolStripSeparator3
            // 
            this.ToolStripSeparator3.Name = "ToolStripSeparator3";
            this.ToolStripSeparator3.Size = new System.Drawing.Size(126, 6);
            // 
            // AutoSendToolStripMenuItem
            // 
            this.AutoSendToolStripMenuItem.Name = "AutoSendToolStripMenuItem";
            this.AutoSendToolStripMenuItem.Size = new System.Drawing.Size(129, 22);
            this.AutoSendToolStripMenuItem.Text = "Auto Send";
            // 
            // HelpToolStripMenuItem
            // 
            this.HelpToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.AboutBumpCardToolStripMenuItem,
            this.ToolStripSeparator2,
            this.HowToPlayToolStripMenuItem});
            this.HelpToolStripMenuItem.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem";
            this.HelpToolStripMenuItem.Size = new System.Drawing.Size(44, 20);
            this.HelpToolStripMenuItem.Text = "Help";
            // 
            // AboutBumpCardToolStripMenuItem
            // 
            this.AboutBumpCardToolStripMenuItem.Name = "AboutBumpCardToolStripMenuItem";
            this.AboutBumpCardToolStripMenuItem.Size = new System.Drawing.Size(151, 22);
            this.AboutBumpCardToolStripMenuItem.Text = "About Bump...";
            // 
            // ToolStripSeparator2
            // 
            this.ToolStripSeparator2.Name = "ToolStripSeparator2";
            this.ToolStripSeparator2.Size = new System.Drawing.Size(148, 6);
            // 
            // HowToPlayToolStripMenuItem
            // 
            this.HowToPlayToolStripMenuItem.Name = "HowToPlayToolStripMenuItem";
            this.HowToPlayToolStripMenuItem.Size = new System.Drawing.Size(151, 22);
            this.HowToPlayToolStripMenuItem.Text = "How to Play...";
            // 
            // btnGet
            // 
            this.btnGet.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnGet.Location = new System.Drawing.Point(12, 343);
            this.btnGet.Name = "btnGet";
            this.btnGet.Size = new System.Drawing.Size(75, 23);
            this.btnGet.TabIndex = 2;
            this.btnGet.Text = "Get";
            this.btnGet.UseVisualStyleBackColor = true;
            // 
            // btnSend
            // 
            this.btnSend.BackColor = System.Drawing.SystemColors.Control;
            this.btnSend.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnSend.Location = new System.Drawing.Point(93, 343);
            this.btnSend.Name = "btnSend";
            this.btnSend.Size = new System.Drawing.Size(75, 23);
            this.btnSend.TabIndex = 3;
            this.btnSend.Text = "Send";
            this.btnSend.UseVisualStyleBackColor = false;
            // 
            // btnBump
            // 
            this.btnBump.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnBump.Location = new System.Drawing.Point(174, 343);
            this.btnBump.Name = "btnBump";
            this.btnBump.Size = new System.Drawing.Size(75, 23);
            this.btnBump.TabIndex = 4;
            this.btnBump.Text = "Bump";
            this.btnBump.UseVisualStyleBackColor = true;
            // 
            // btnRegister
            // 
            this.btnRegister.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnRegister.Location = new System.Drawing.Point(12, 379);
            this.btnRegister.Name = "btnRegister";
            this.btnRegister.Size = new System.Drawing.Size(75, 23);
            this.btnRegister.TabIndex = 1;
            this.btnRegister.Text = "Register";
            this.btnRegister.UseVisualStyleBackColor = true;
            // 
            // btnWTG
            // 
            this.btnWTG.ContextMenuStrip = this.ContextMenuStrip2;
            this.btnWTG.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnWTG.Location = new System.Drawing.Point(12, 415);
            this.btnWTG.Name = "btnWTG";
            this.btnWTG.Size = new System.Drawing.Size(75, 23);
            this.btnWTG.TabIndex = 36;
            this.btnWTG.TabStop = false;
            this.btnWTG.Text = "WTG";
            this.btnWTG.UseVisualStyleBackColor = true;
            // 
            // ContextMenuStrip2
            // 
            this.ContextMenuStrip2.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ContextMenuStrip2.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.WTGDPWinnersToolStripMenuItem,
            this.WTGWinnersToolStripMenuItem});
            this.ContextMenuStrip2.Name = "ContextMenuStrip2";
            this.ContextMenuStrip2.Size = new System.Drawing.Size(171, 48);
            // 
            // WTGDPWinnersToolStripMenuItem
            // 
            this.WTGDPWinnersToolStripMenuItem.Name = "WTGDPWinnersToolStripMenuItem";
            this.WTGDPWinnersToolStripMenuItem.Size = new System.Drawing.Size(170, 22);
            this.WTGDPWinnersToolStripMenuItem.Text = "WTG DP Winners";
            // 
            // WTGWinnersToolStripMenuItem
            // 
            this.WTGWinnersToolStripMenuItem.Name = "WTGWinnersToolStripMenuItem";
            this.WTGWinnersToolStripMenuItem.Size = new System.Drawing.Size(170, 22);
            this.WTGWinnersToolStripMenuItem.Text = "WTG Winners";
            // 
            // btnGoodLuck
            // 
            this.btnGoodLuck.ContextMenuStrip = this.ContextMenuStrip4;
            this.btnGoodLuck.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnGoodLuck.Location = new System.Drawing.Point(93, 415);
            this.btnGoodLuck.Name = "btnGoodLuck";
            this.btnGoodLuck.Size = new System.Drawing.Size(75, 23);
            this.btnGoodLuck.TabIndex = 37;
            this.btnGoodLuck.TabStop = false;
            this.btnGoodLuck.Text = "GLE";
            this.btnGoodLuck.UseVisualStyleBackColor = true;
            // 
            // ContextMenuStrip4
            // 
            this.ContextMenuStrip4.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ContextMenuStrip4.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.GLToolStripMenuItem,
            this.TYToolStripMenuItem});
            this.ContextMenuStrip4.Name = "ContextMenuStrip4";
            this.ContextMenuStrip4.Size = new System.Drawing.Size(90, 48);
            // 
            // GLToolStripMenuItem
            // 
            this.GLToolStripMenuItem.Name = "GLToolStripMenuItem";
            this.GLToolStripMenuItem.Size = new System.Drawing.Size(89, 22);
            this.GLToolStripMenuItem.Text = "GL";
            // 
            // TYToolStripMenuItem
            // 
            this.TYToolStripMenuItem.Name = "TYToolStripMenuItem";
            this.TYToolStripMenuItem.Size = new System.Drawing.Size(89, 22);
            this.TYToolStripMenuItem.Text = "TY";
            // 
            // btnTYHost
            // 
            this.btnTYHost.ContextMenuStrip = this.ContextMenuStrip3;
            this.btnTYHost.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnTYHost.Location = new System.Drawing.Point(174, 415);
            this.btnTYHost.Name = "btnTYHost";
            this.btnTYHost.Size = new System.Drawing.Size(76, 23);
            this.btnTYHost.TabIndex = 38;
            this.btnTYHost.TabStop = false;
            this.btnTYHost.Text = "TY Host";
            this.btnTYHost.UseMnemonic = false;
            this.btnTYHost.UseVisualStyleBackColor = true;
            // 
            // ContextMenuStrip3
            // 
            this.ContextMenuStrip3.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ContextMenuStrip3.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.AwwwwwToolStripMenuItem});
            this.ContextMenuStrip3.Name = "ContextMenuStrip3";
            this.ContextMenuStrip3.Size = new System.Drawing.Size(133, 26);
            // 
            // AwwwwwToolStripMenuItem
            // 
            this.AwwwwwToolStripMenuItem.Name = "AwwwwwToolStripMenuItem";
            this.AwwwwwToolStripMenuItem.Size = new System.Drawing.Size(132, 22);
            this.AwwwwwToolStripMenuItem.Text = "Awwwww";
            // 
            // RichTextBox1
            // 
            this.RichTextBox1.BackColor = System.Drawing.SystemColors.Control;
            this.RichTextBox1.Location = new System.Drawing.Point(204, 229);
            this.RichTextBox1.Name = "RichTextBox1";
            this.RichTextBox1.ReadOnly = true;
            this.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None;
            this.RichTextBox1.Size = new System.Drawing.Size(38, 38);
            this.RichTextBox1.TabIndex = 39;
            this.RichTextBox1.Text = "";
            this.RichTextBox1.Visible = false;
            // 
            // RichTextBox2
            // 
            this.RichTextBox2.BackColor = System.Drawing.SystemColors.Window;
            this.RichTextBox2.Cursor = System.Windows.Forms.Cursors.IBeam;
            this.RichTextBox2.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.RichTextBox2.Location = new System.Drawing.Point(94, 380);
            this.RichTextBox2.MaxLength = 50;
            this.RichTextBox2.Name = "RichTextBox2";
            this.RichTextBox2.ReadOnly = true;
            this.RichTextBox2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None;
            this.RichTextBox2.Size = new System.Drawing.Size(155, 22);
            this.RichTextBox2.TabIndex = 20;
            this.RichTextBox2.TabStop = false;
            this.RichTextBox2.Text = "Host";
            // 
            // lblBumps
            // 
            this.lblBumps.BackColor = System.Drawing.SystemColors.Window;
            this.lblBumps.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblBumps.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblBumps.ForeColor = System.Drawing.SystemColors.WindowText;
            this.lblBumps.Location = new System.Drawing.Point(126, 451);
            this.lblBumps.Name = "lblBumps";
            this.lblBumps.Size = new System.Drawing.Size(25, 15);
            this.lblBumps.TabIndex = 154;
            this.lblBumps.Text = "0";
            this.lblBumps.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // Label9
            // 
            this.Label9.AutoSize = true;
            this.Label9.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label9.Location = new System.Drawing.Point(83, 452);
            this.Label9.Name = "Label9";
            this.Label9.Size = new System.Drawing.Size(45, 15);
            this.Label9.TabIndex = 153;
            this.Label9.Text = "Bumps";
            // 
            // lblPoints
            // 
            this.lblPoints.BackColor = System.Drawing.SystemColors.Window;
            this.lblPoints.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblPoints.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblPoints.ForeColor = System.Drawing.SystemColors.WindowText;
            this.lblPoints.Location = new System.Drawing.Point(197, 451);
            this.lblPoints.Name = "lblPoints";
            this.lblPoints.Size = new System.Drawing.Size(52, 15);
            this.lblPoints.TabIndex = 152;
            this.lblPoints.Text = "0";
            this.lblPoints.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // Label6
            // 
            this.Label6.AutoSize = true;
            this.Label6.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label6.Location = new System.Drawing.Point(158, 452);
            this.Label6.Name = "Label6";
            this.Label6.Size = new System.Drawing.Size(41, 15);
            this.Label6.TabIndex = 151;
            this.Label6.Text = "Points";
            // 
            // lblRound
            // 
            this.lblRound.BackColor = System.Drawing.SystemColors.Window;
            this.lblRound.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.lblRound.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblRound.ForeColor = System.Drawing.SystemColors.WindowText;
            this.lblRound.Location = new System.Drawing.Point(51, 451);
            this.lblRound.Name = "lblRound";
            this.lblRound.Size = new System.Drawing.Size(25, 15);
            this.lblRound.TabIndex = 150;
            this.lblRound.Text = "0";
            this.lblRound.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // Label2
            // 
            this.Label2.AutoSize = true;
            this.Label2.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label2.Location = new System.Drawing.Point(9, 452);
            this.Label2.Name = "Label2";
            this.Label2.Size = new System.Drawing.Size(43, 15);
            this.Label2.TabIndex = 149;
            this.Label2.Text = "Round";
            // 
            // NotifyIcon1
            // 
            this.NotifyIcon1.ContextMenuStrip = this.ContextMenuStrip1;
            this.NotifyIcon1.Icon = ((System.Drawing.Icon)(resources.GetObject("NotifyIcon1.Icon")));
            this.NotifyIcon1.Text = "Bump Card";
            this.NotifyIcon1.Visible = true;
            // 
            // ContextMenuStrip1
            // 
            this.ContextMenuStrip1.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ContextMenuStrip1.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.AboutBumpToolStripMenuItem,
            this.ExitToolStripMenuItem1,
            this.ExitToolStripMenuItem2});
            this.ContextMenuStrip1.Name = "ContextMenuStrip1";
            this.ContextMenuStrip1.Size = new System.Drawing.Size(143, 54);
            // 
            // AboutBumpToolStripMenuItem
            // 
            this.AboutBumpToolStripMenuItem.Name = "AboutBumpToolStripMenuItem";
            this.AboutBumpToolStripMenuItem.Size = new System.Drawing.Size(142, 22);
            this.AboutBumpToolStripMenuItem.Text = "About Bump";
            // 
            // ExitToolStripMenuItem1
            // 
            this.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1";
            this.ExitToolStripMenuItem1.Size = new System.Drawing.Size(139, 6);
            // 
            // ExitToolStripMenuItem2
            // 
            this.ExitToolStripMenuItem2.Name = "ExitToolStripMenuItem2";
            this.ExitToolStripMenuItem2.Size = new System.Drawing.Size(142, 22);
            this.ExitToolStripMenuItem2.Text = "Exit";
            // 
            // Timer1
            // 
            this.Timer1.Interval = 750;
            // 
            // NamesChanged
            // 
            this.NamesChanged.Location = new System.Drawing.Point(503, 333);
            this.NamesChanged.Name = "NamesChanged";
            this.NamesChanged.Size = new System.Drawing.Size(46, 46);
            this.NamesChanged.TabIndex = 156;
            this.NamesChanged.UseCompatibleStateImageBehavior = false;
            this.NamesChanged.View = System.Windows.Forms.View.Details;
            this.NamesChanged.Visible = false;
            // 
            // NamesToChange
            // 
            this.NamesToChange.Location = new System.Drawing.Point(503, 380);
            this.NamesToChange.Name = "NamesToChange";
            this.NamesToChange.Size = new System.Drawing.Size(46, 46);
            this.NamesToChange.TabIndex = 157;
            this.NamesToChange.UseCompatibleStateImageBehavior = false;
            this.NamesToChange.View = System.Windows.Forms.View.Details;
            this.NamesToChange.Visible = false;
            // 
            // GroupBox_settings
            // 
            this.GroupBox_settings.Location = new System.Drawing.Point(263, 17);
            this.GroupBox_settings.Name = "GroupBox_settings";
            this.GroupBox_settings.Size = new System.Drawing.Size(165, 463);
            this.GroupBox_settings.TabIndex = 158;
            this.GroupBox_settings.TabStop = false;
            // 
            // RichTextBox12
            // 
            this.RichTextBox12.BackColor = System.Drawing.SystemColors.Control;
            this.RichTextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None;
            this.RichTextBox12.Font = new System.Drawing.Font("Segoe UI", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.RichTextBox12.Location = new System.Drawing.Point(277, 429);
            this.RichTextBox12.Name = "RichTextBox12";
            this.RichTextBox12.ReadOnly = true;
            this.RichTextBox12.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None;
            this.RichTextBox12.Size = new System.Drawing.Size(146, 42);
            this.RichTextBox12.TabIndex = 177;
            this.RichTextBox12.TabStop = false;
            this.RichTextBox12.Text = "5 Marbles in a Row of the Same Color Except Black is Worth 2500 Extra Points";
            // 
            // RichTextBox10
            // 
            this.RichTextBox10.BackColor = System.Drawing.SystemColors.Control;
            this.RichTextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None;
            this.RichTextBox10.Font = new System.Drawing.Font("Segoe UI", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.RichTextBox10.Location = new System.Drawing.Point(328, 382);
            this.RichTextBox10.Name = "RichTextBox10";
            this.RichTextBox10.ReadOnly = true;
            this.RichTextBox10.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None;
            this.RichTextBox10.Size = new System.Drawing.Size(88, 42);
            this.RichTextBox10.TabIndex = 176;
            this.RichTextBox10.TabStop = false;
            this.RichTextBox10.Text = "Bully\nSteals Marbles\nWorthless";
            // 
            // RichTextBox9
            // 
            this.RichTextBox9.BackColor = System.Drawing.SystemColors.Control;
            this.RichTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None;
            this.RichTextBox9.Font = new System.Drawing.Font("Segoe UI", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.RichTextBox9.Location = new System.Drawing.Point(328, 339);
            this.RichTextBox9.Name = "RichTextBox9";
            this.RichTextBox9.ReadOnly = true;
            this.RichTextBox9.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None;
            this.RichTextBox9.Size = new System.Drawing.Size(88, 42);
            this.RichTextBox9.TabIndex = 174;
            this.RichTextBox9.TabStop = false;
            this.RichTextBox9.Text = "Black Marble\nBlocks Rows\nWorthless";
            // 
            // RichTextBox8
            // 
            this.RichTextBox8.BackColor = System.Drawing.SystemColors.Control;
            this.RichTextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None;
            this.RichTextBox8.Font = new System.Drawing.Font("Segoe UI", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.RichTextBox8.Location = new System.Drawing.Point(328, 296);
            this.RichTextBox8.Name = "RichTextBox8";
            this.RichTextBox8.ReadOnly = true;
            this.RichTextBox8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None;
            this.RichTextBox8.Size = new System.Drawing.Size(88, 42);
            this.RichTextBox8.TabIndex = 173;
            this.RichTextBox8.TabStop = false;
            this.RichTextBox8.Text = "Orange Marble\n250 Points";
            // 
            // RichTextBox7
            // 
            this.RichTextBox7.BackColor = System.Drawing.SystemColors.Control;
            this.RichTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None;
            this.RichTextBox7.Font = new System.Drawing.Font("Segoe UI", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.RichTextBox7.Location = new System.Drawing.Point(328, 253);
            this.RichTextBox7.Name = "RichTextBox7";
            this.RichTextBox7.ReadOnly = true;
            this.RichTextBox7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None;
            this.RichTextBox7.Size = new System.Drawing.Size(88, 42);
            this.RichTextBox7.TabIndex = 172;
            this.RichTextBox7.TabStop = false;
            this.RichTextBox7.Text = "Yellow Marble\n300 Points";
            // 
            // RichTextBox6
            // 
            this.RichTextBox6.BackColor = System.Drawing.SystemColors.Control;
            this.RichTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None;
            this.RichTextBox6.Font = new System.Drawing.Font("Segoe UI", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.RichTextBox6.Location = new System.Drawing.Point(328, 210);
            this.RichTextBox6.Name = "RichTextBox6";
            this.RichTextBox6.ReadOnly = true;
            this.RichTextBox6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None;
            this.RichTextBox6.Size = new System.Drawing.Size(88, 42);
            this.RichTextBox6.TabIndex = 171;
            this.RichTextBox6.TabStop = false;
            this.RichTextBox6.Text = "Purple Marble\n350 Points";
            // 
            // RichTextBox5
            // 
            this.RichTextBox5.BackColor = System.Drawing.SystemColors.Control;
            this.RichTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None;
            this.RichTextBox5.Font = new System.Drawing.Font("Segoe UI", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.RichTextBox5.Location = new System.Drawing.Point(328, 167);
            this.RichTextBox5.Name = "RichTextBox5";
            this.RichTextBox5.ReadOnly = true;
            this.RichTextBox5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None;
            this.RichTextBox5.Size = new System.Drawing.Size(88, 42);
            this.RichTextBox5.TabIndex = 170;
            this.RichTextBox5.TabStop = false;
            this.RichTextBox5.Text = "Blue Marble\n400 Points";
            // 
            // RichTextBox4
            // 
            this.RichTextBox4.BackColor = System.Drawing.SystemColors.Control;
            this.RichTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None;
            this.RichTextBox4.Font = new System.Drawing.Font("Segoe UI", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.RichTextBox4.Location = new System.Drawing.Point(328, 124);
            this.RichTextBox4.Name = "RichTextBox4";
            this.RichTextBox4.ReadOnly = true;
            this.RichTextBox4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None;
            this.RichTextBox4.Size = new System.Drawing.Size(88, 42);
            this.RichTextBox4.TabIndex = 169;
            this.RichTextBox4.TabStop = false;
            this.RichTextBox4.Text = "Green Marble\n450 Points";
            // 
            // RichTextBox3
            // 
            this.RichTextBox3.BackColor = System.Drawing.SystemColors.Control;
            this.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None;
            this.RichTextBox3.Font = new System.Drawing.Font("Segoe UI", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.RichTextBox3.Location = new System.Drawing.Point(328, 81);
            this.RichTextBox3.Name = "RichTextBox3";
            this.RichTextBox3.ReadOnly = true;
            this.RichTextBox3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None;
            this.RichTextBox3.Size = new System.Drawing.Size(88, 42);
            this.RichTextBox3.TabIndex = 168;
            this.RichTextBox3.TabStop = false;
            this.RichTextBox3.Text = "Red Marble\n500 Points";
            // 
            // RichTextBox11
            // 
            this.RichTextBox11.BackColor = System.Drawing.SystemColors.Control;
            this.RichTextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None;
            this.RichTextBox11.Font = new System.Drawing.Font("Segoe UI", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.RichTextBox11.Location = new System.Drawing.Point(328, 38);
            this.RichTextBox11.Name = "RichTextBox11";
            this.RichTextBox11.ReadOnly = true;
            this.RichTextBox11.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None;
            this.RichTextBox11.Size = new System.Drawing.Size(88, 42);
            this.RichTextBox11.TabIndex = 167;
            this.RichTextBox11.TabStop = false;
            this.RichTextBox11.Text = "Rainbow Marble\nPlays Any Color\n1000 Points";
            // 
            // lblBully
            // 
            this.lblBully.BackColor = System.Drawing.SystemColors.Control;
            this.lblBully.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblBully.ForeColor = System.Drawing.SystemColors.WindowText;
            this.lblBully.Location = new System.Drawing.Point(357, 381);
            this.lblBully.Name = "lblBully";
            this.lblBully.Size = new System.Drawing.Size(25, 15);
            this.lblBully.TabIndex = 178;
            this.lblBully.Text = "0";
            // 
            // PictureBox1
            // 
            this.PictureBox1.BackColor = System.Drawing.SystemColors.Window;
            this.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.PictureBox1.Image = global::Bump_Card.My.Resources.Resources.bully;
            this.PictureBox1.Location = new System.Drawing.Point(280, 382);
            this.PictureBox1.Name = "PictureBox1";
            this.PictureBox1.Size = new System.Drawing.Size(42, 42);
            this.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.PictureBox1.TabIndex = 175;
            this.PictureBox1.TabStop = false;
            // 
            // PictureBox4
            // 
            this.PictureBox4.BackColor = System.Drawing.SystemColors.Window;
            this.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.PictureBox4.Image = global::Bump_Card.My.Resources.Resources.blackMarble;
            this.PictureBox4.Location = new System.Drawing.Point(280, 339);
            this.PictureBox4.Name = "PictureBox4";
            this.PictureBox4.Size = new System.Drawing.Size(42, 42);
            this.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.PictureBox4.TabIndex = 166;
            this.PictureBox4.TabStop = false;
            // 
            // PictureBox5
            // 
            this.PictureBox5.BackColor = System.Drawing.SystemColors.Window;
            this.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.PictureBox5.Image = global::Bump_Card.My.Resources.Resources.orangeMarble;
            this.PictureBox5.Location = new System.Drawing.Point(280, 296);
            this.PictureBox5.Name = "PictureBox5";
            this.PictureBox5.Size = new System.Drawing.Size(42, 42);
            this.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.PictureBox5.TabIndex = 165;
            this.PictureBox5.TabStop = false;
            // 
            // PictureBox6
            // 
            this.PictureBox6.BackColor = System.Drawing.SystemColors.Window;
            this.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.PictureBox6.Image = global::Bump_Card.My.Resources.Resources.yellowMarble;
            this.PictureBox6.Location = new System.Drawing.Point(280, 253);
            this.PictureBox6.Name = "PictureBox6";
            this.PictureBox6.Size = new System.Drawing.Size(42, 42);
            this.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.PictureBox6.TabIndex = 164;
            this.PictureBox6.TabStop = false;
            // 
            // PictureBox26
            // 
            this.PictureBox26.BackColor = System.Drawing.SystemColors.Window;
            this.PictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.PictureBox26.Image = global::Bump_Card.My.Resources.Resources.purpleMarble;
            this.PictureBox26.Location = new System.Drawing.Point(280, 210);
            this.PictureBox26.Name = "PictureBox26";
            this.PictureBox26.Size = new System.Drawing.Size(42, 42);
            this.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.PictureBox26.TabIndex = 163;
            this.PictureBox26.TabStop = false;
            // 
            // PictureBox27
            // 
            this.PictureBox27.BackColor = System.Drawing.SystemColors.Window;
            this.PictureBox27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.PictureBox27.Image = global::Bump_Card.My.Resources.Resources.blueMarble;
            this.PictureBox27.Location = new System.Drawing.Point(280, 167);
            this.PictureBox27.Name = "PictureBox27";
            this.PictureBox27.Size = new System.Drawing.Size(42, 42);
            this.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.PictureBox27.TabIndex = 162;
            this.PictureBox27.TabStop = false;
            // 
            // PictureBox28
            // 
            this.PictureBox28.BackColor = System.Drawing.SystemColors.Window;
            this.PictureBox28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.PictureBox28.Image = global::Bump_Card.My.Resources.Resources.greenMarble;
            this.PictureBox28.Location = new System.Drawing.Point(280, 124);
            this.PictureBox28.Name = "PictureBox28";
            this.PictureBox28.Size = new System.Drawing.Size(42, 42);
            this.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.PictureBox28.TabIndex = 161;
            this.PictureBox28.TabStop = false;
            // 
            // PictureBox29
            // 
            this.PictureBox29.BackColor = System.Drawing.SystemColors.Window;
            this.PictureBox29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.PictureBox29.Image = global::Bump_Card.My.Resources.Resources.redMarble;
            this.PictureBox29.Location = new System.Drawing.Point(280, 81);
            this.PictureBox29.Name = "PictureBox29";
            this.PictureBox29.Size = new System.Drawing.Size(42, 42);
            this.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.PictureBox29.TabIndex = 160;
            this.PictureBox29.TabStop = false;
            // 
            // PictureBox30
            // 
            this.PictureBox30.BackColor = System.Drawing.SystemColors.Window;
            this.PictureBox30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.PictureBox30.Image = global::Bump_Card.My.Resources.Resources.rainbowMarble;
            this.PictureBox30.Location = new System.Drawing.Point(280, 38);
            this.PictureBox30.Name = "PictureBox30";
            this.PictureBox30.Size = new System.Drawing.Size(42, 42);
            this.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.PictureBox30.TabIndex = 159;
            this.PictureBox30.TabStop = false;
            // 
            // pic4
            // 
            this.pic4.BackColor = System.Drawing.SystemColors.Control;
            this.pic4.Enabled = false;
            this.pic4.Image = global::Bump_Card.My.Resources.Resources.purpleMarble;
            this.pic4.Location = new System.Drawing.Point(202, 286);
            this.pic4.Name = "pic4";
            this.pic4.Size = new System.Drawing.Size(46, 46);
            this.pic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic4.TabIndex = 30;
            this.pic4.TabStop = false;
            // 
            // pic3
            // 
            this.pic3.BackColor = System.Drawing.SystemColors.Control;
            this.pic3.Enabled = false;
            this.pic3.Image = global::Bump_Card.My.Resources.Resources.blueMarble;
            this.pic3.Location = new System.Drawing.Point(155, 286);
            this.pic3.Name = "pic3";
            this.pic3.Size = new System.Drawing.Size(46, 46);
            this.pic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic3.TabIndex = 29;
            this.pic3.TabStop = false;
            // 
            // pic2
            // 
            this.pic2.BackColor = System.Drawing.SystemColors.Control;
            this.pic2.Enabled = false;
            this.pic2.Image = global::Bump_Card.My.Resources.Resources.greenMarble;
            this.pic2.Location = new System.Drawing.Point(108, 286);
            this.pic2.Name = "pic2";
            this.pic2.Size = new System.Drawing.Size(46, 46);
            this.pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic2.TabIndex = 28;
            this.pic2.TabStop = false;
            // 
            // pic1
            // 
            this.pic1.BackColor = System.Drawing.SystemColors.Control;
            this.pic1.Enabled = false;
            this.pic1.Image = global::Bump_Card.My.Resources.Resources.yellowMarble;
            this.pic1.Location = new System.Drawing.Point(61, 286);
            this.pic1.Name = "pic1";
            this.pic1.Size = new System.Drawing.Size(46, 46);
            this.pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic1.TabIndex = 27;
            this.pic1.TabStop = false;
            // 
            // pic0
            // 
            this.pic0.BackColor = System.Drawing.SystemColors.Control;
            this.pic0.Enabled = false;
            this.pic0.Image = global::Bump_Card.My.Resources.Resources.redMarble;
            this.pic0.Location = new System.Drawing.Point(14, 286);
            this.pic0.Name = "pic0";
            this.pic0.Size = new System.Drawing.Size(46, 46);
            this.pic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic0.TabIndex = 26;
            this.pic0.TabStop = false;
            // 
            // pic43
            // 
            this.pic43.BackColor = System.Drawing.SystemColors.Window;
            this.pic43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic43.Location = new System.Drawing.Point(155, 227);
            this.pic43.Name = "pic43";
            this.pic43.Size = new System.Drawing.Size(46, 46);
            this.pic43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic43.TabIndex = 24;
            this.pic43.TabStop = false;
            // 
            // pic42
            // 
            this.pic42.BackColor = System.Drawing.SystemColors.Window;
            this.pic42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic42.Location = new System.Drawing.Point(108, 227);
            this.pic42.Name = "pic42";
            this.pic42.Size = new System.Drawing.Size(46, 46);
            this.pic42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic42.TabIndex = 23;
            this.pic42.TabStop = false;
            // 
            // pic41
            // 
            this.pic41.BackColor = System.Drawing.SystemColors.Window;
            this.pic41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic41.Location = new System.Drawing.Point(61, 227);
            this.pic41.Name = "pic41";
            this.pic41.Size = new System.Drawing.Size(46, 46);
            this.pic41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic41.TabIndex = 22;
            this.pic41.TabStop = false;
            // 
            // pic40
            // 
            this.pic40.BackColor = System.Drawing.SystemColors.Window;
            this.pic40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic40.Location = new System.Drawing.Point(14, 227);
            this.pic40.Name = "pic40";
            this.pic40.Size = new System.Drawing.Size(46, 46);
            this.pic40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic40.TabIndex = 21;
            this.pic40.TabStop = false;
            // 
            // pic34
            // 
            this.pic34.BackColor = System.Drawing.SystemColors.Window;
            this.pic34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic34.Location = new System.Drawing.Point(202, 180);
            this.pic34.Name = "pic34";
            this.pic34.Size = new System.Drawing.Size(46, 46);
            this.pic34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic34.TabIndex = 20;
            this.pic34.TabStop = false;
            // 
            // pic33
            // 
            this.pic33.BackColor = System.Drawing.SystemColors.Window;
            this.pic33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic33.Location = new System.Drawing.Point(155, 180);
            this.pic33.Name = "pic33";
            this.pic33.Size = new System.Drawing.Size(46, 46);
            this.pic33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic33.TabIndex = 19;
            this.pic33.TabStop = false;
            // 
            // pic32
            // 
            this.pic32.BackColor = System.Drawing.SystemColors.Window;
            this.pic32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic32.Location = new System.Drawing.Point(108, 180);
            this.pic32.Name = "pic32";
            this.pic32.Size = new System.Drawing.Size(46, 46);
            this.pic32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic32.TabIndex = 18;
            this.pic32.TabStop = false;
            // 
            // pic31
            // 
            this.pic31.BackColor = System.Drawing.SystemColors.Window;
            this.pic31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic31.Location = new System.Drawing.Point(61, 180);
            this.pic31.Name = "pic31";
            this.pic31.Size = new System.Drawing.Size(46, 46);
            this.pic31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic31.TabIndex = 17;
            this.pic31.TabStop = false;
            // 
            // pic30
            // 
            this.pic30.BackColor = System.Drawing.SystemColors.Window;
            this.pic30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic30.Location = new System.Drawing.Point(14, 180);
            this.pic30.Name = "pic30";
            this.pic30.Size = new System.Drawing.Size(46, 46);
            this.pic30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic30.TabIndex = 16;
            this.pic30.TabStop = false;
            // 
            // pic24
            // 
            this.pic24.BackColor = System.Drawing.SystemColors.Window;
            this.pic24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic24.Location = new System.Drawing.Point(202, 133);
            this.pic24.Name = "pic24";
            this.pic24.Size = new System.Drawing.Size(46, 46);
            this.pic24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic24.TabIndex = 15;
            this.pic24.TabStop = false;
            // 
            // pic23
            // 
            this.pic23.BackColor = System.Drawing.SystemColors.Window;
            this.pic23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic23.Location = new System.Drawing.Point(155, 133);
            this.pic23.Name = "pic23";
            this.pic23.Size = new System.Drawing.Size(46, 46);
            this.pic23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic23.TabIndex = 14;
            this.pic23.TabStop = false;
            // 
            // pic22
            // 
            this.pic22.BackColor = System.Drawing.SystemColors.Window;
            this.pic22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic22.Location = new System.Drawing.Point(108, 133);
            this.pic22.Name = "pic22";
            this.pic22.Size = new System.Drawing.Size(46, 46);
            this.pic22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic22.TabIndex = 13;
            this.pic22.TabStop = false;
            // 
            // pic21
            // 
            this.pic21.BackColor = System.Drawing.SystemColors.Window;
            this.pic21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic21.Location = new System.Drawing.Point(61, 133);
            this.pic21.Name = "pic21";
            this.pic21.Size = new System.Drawing.Size(46, 46);
            this.pic21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic21.TabIndex = 12;
            this.pic21.TabStop = false;
            // 
            // pic20
            // 
            this.pic20.BackColor = System.Drawing.SystemColors.Window;
            this.pic20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic20.Location = new System.Drawing.Point(14, 133);
            this.pic20.Name = "pic20";
            this.pic20.Size = new System.Drawing.Size(46, 46);
            this.pic20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic20.TabIndex = 11;
            this.pic20.TabStop = false;
            // 
            // pic14
            // 
            this.pic14.BackColor = System.Drawing.SystemColors.Window;
            this.pic14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic14.Location = new System.Drawing.Point(202, 86);
            this.pic14.Name = "pic14";
            this.pic14.Size = new System.Drawing.Size(46, 46);
            this.pic14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic14.TabIndex = 10;
            this.pic14.TabStop = false;
            // 
            // pic13
            // 
            this.pic13.BackColor = System.Drawing.SystemColors.Window;
            this.pic13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic13.Location = new System.Drawing.Point(155, 86);
            this.pic13.Name = "pic13";
            this.pic13.Size = new System.Drawing.Size(46, 46);
            this.pic13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic13.TabIndex = 9;
            this.pic13.TabStop = false;
            // 
            // pic12
            // 
            this.pic12.BackColor = System.Drawing.SystemColors.Window;
            this.pic12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic12.Location = new System.Drawing.Point(108, 86);
            this.pic12.Name = "pic12";
            this.pic12.Size = new System.Drawing.Size(46, 46);
            this.pic12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic12.TabIndex = 8;
            this.pic12.TabStop = false;
            // 
            // pic11
            // 
            this.pic11.BackColor = System.Drawing.SystemColors.Window;
            this.pic11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic11.Location = new System.Drawing.Point(61, 86);
            this.pic11.Name = "pic11";
            this.pic11.Size = new System.Drawing.Size(46, 46);
            this.pic11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic11.TabIndex = 7;
            this.pic11.TabStop = false;
            // 
            // pic10
            // 
            this.pic10.BackColor = System.Drawing.SystemColors.Window;
            this.pic10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic10.Location = new System.Drawing.Point(14, 86);
            this.pic10.Name = "pic10";
            this.pic10.Size = new System.Drawing.Size(46, 46);
            this.pic10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic10.TabIndex = 6;
            this.pic10.TabStop = false;
            // 
            // pic04
            // 
            this.pic04.BackColor = System.Drawing.SystemColors.Window;
            this.pic04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic04.Location = new System.Drawing.Point(202, 39);
            this.pic04.Name = "pic04";
            this.pic04.Size = new System.Drawing.Size(46, 46);
            this.pic04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic04.TabIndex = 5;
            this.pic04.TabStop = false;
            // 
            // pic03
            // 
            this.pic03.BackColor = System.Drawing.SystemColors.Window;
            this.pic03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic03.Location = new System.Drawing.Point(155, 39);
            this.pic03.Name = "pic03";
            this.pic03.Size = new System.Drawing.Size(46, 46);
            this.pic03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic03.TabIndex = 4;
            this.pic03.TabStop = false;
            // 
            // pic02
            // 
            this.pic02.BackColor = System.Drawing.SystemColors.Window;
            this.pic02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic02.Location = new System.Drawing.Point(108, 39);
            this.pic02.Name = "pic02";
            this.pic02.Size = new System.Drawing.Size(46, 46);
            this.pic02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic02.TabIndex = 3;
            this.pic02.TabStop = false;
            // 
            // pic01
            // 
            this.pic01.BackColor = System.Drawing.SystemColors.Window;
            this.pic01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic01.Location = new System.Drawing.Point(61, 39);
            this.pic01.Name = "pic01";
            this.pic01.Size = new System.Drawing.Size(46, 46);
            this.pic01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic01.TabIndex = 2;
            this.pic01.TabStop = false;
            // 
            // pic00
            // 
            this.pic00.BackColor = System.Drawing.SystemColors.Window;
            this.pic00.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic00.Location = new System.Drawing.Point(14, 39);
            this.pic00.Name = "pic00";
            this.pic00.Size = new System.Drawing.Size(46, 46);
            this.pic00.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic00.TabIndex = 1;
            this.pic00.TabStop = false;
            // 
            // pic44
            // 
            this.pic44.BackColor = System.Drawing.SystemColors.Window;
            this.pic44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.pic44.Location = new System.Drawing.Point(202, 227);
            this.pic44.Name = "pic44";
            this.pic44.Size = new System.Drawing.Size(46, 46);
            this.pic44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pic44.TabIndex = 25;
            this.pic44.TabStop = false;
            // 
            // PictureBox31
            // 
            this.PictureBox31.BackColor = System.Drawing.SystemColors.Window;
            this.PictureBox31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.PictureBox31.Enabled = false;
            this.PictureBox31.Location = new System.Drawing.Point(17, 229);
            this.PictureBox31.Name = "PictureBox31";
            this.PictureBox31.Size = new System.Drawing.Size(38, 38);
            this.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.PictureBox31.TabIndex = 155;
            this.PictureBox31.TabStop = false;
            this.PictureBox31.Visible = false;
            // 
            // Form1
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(425, 478);
            this.Controls.Add(this.lblBully);
            this.Controls.Add(this.RichTextBox12);
            this.Controls.Add(this.RichTextBox10);
            this.Controls.Add(this.PictureBox1);
            this.Controls.Add(this.RichTextBox9);
            this.Controls.Add(this.RichTextBox8);
            this.Controls.Add(this.RichTextBox7);
            this.Controls.Add(this.RichTextBox6);
            this.Controls.Add(this.RichTextBox5);
            this.Controls.Add(this.RichTextBox4);
            this.Controls.Add(this.RichTextBox3);
            this.Controls.Add(this.RichTextBox11);
            this.Controls.Add(this.PictureBox4);
            this.Controls.Add(this.PictureBox5);
            this.Controls.Add(this.PictureBox6);
            this.Controls.Add(this.PictureBox26);
            this.Controls.Add(this.PictureBox27);
            this.Controls.Add(this.PictureBox28);
            this.Controls.Add(this.PictureBox29);
            this.Controls.Add(this.PictureBox30);
            this.Controls.Add(this.NamesToChange);
            this.Controls.Add(this.NamesChanged);
            this.Controls.Add(this.lblBumps);
            this.Controls.Add(this.Label9);
            this.Controls.Add(this.lblPoints);
            this.Controls.Add(this.Label6);
            this.Controls.Add(this.lblRound);
            this.Controls.Add(this.Label2);
            this.Controls.Add(this.RichTextBox2);
            this.Controls.Add(this.btnTYHost);
            this.Controls.Add(this.btnGoodLuck);
            this.Controls.Add(this.btnWTG);
            this.Controls.Add(this.btnRegister);
            this.Controls.Add(this.btnBump);
            this.Controls.Add(this.btnSend);
            this.Controls.Add(this.btnGet);
            this.Controls.Add(this.pic4);
            this.Controls.Add(this.pic3);
            this.Controls.Add(this.pic2);
            this.Controls.Add(this.pic1);
            this.Controls.Add(this.pic0);
            this.Controls.Add(this.pic43);
            this.Controls.Add(this.pic42);
            this.Controls.Add(this.pic41);
            this.Controls.Add(this.pic40);
            this.Controls.Add(this.pic34);
            this.Controls.Add(this.pic33);
            this.Controls.Add(this.pic32);
            this.Controls.Add(this.pic31);
            this.Controls.Add(this.pic30);
            this.Controls.Add(this.pic24);
            this.Controls.Add(this.pic23);
            this.Controls.Add(this.pic22);
            this.Controls.Add(this.pic21);
            this.Controls.Add(this.pic20);
            this.Controls.Add(this.pic14);
            this.Controls.Add(this.pic13);
            this.Controls.Add(this.pic12);
            this.Controls.Add(this.pic11);
            this.Controls.Add(this.pic10);
            this.Controls.Add(this.pic04);
            this.Controls.Add(this.pic03);
            this.Controls.Add(this.pic02);
            this.Controls.Add(this.pic01);
            this.Controls.Add(this.pic00);
            this.Controls.Add(this.MenuStrip1);
            this.Controls.Add(this.pic44);
            this.Controls.Add(this.RichTextBox1);
            this.Controls.Add(this.PictureBox31);
            this.Controls.Add(this.GroupBox_settings);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle;
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.MainMenuStrip = this.MenuStrip1;
            this.MaximizeBox = false;
            this.Name = "Form1";
            this.Text = "Bump Card v1.04";
            this.MenuStrip1.ResumeLayout(false);
            this.MenuStrip1.PerformLayout();
            this.ContextMenuStrip2.ResumeLayout(false);
            this.ContextMenuStrip4.ResumeLayout(false);
            this.ContextMenuStrip3.ResumeLayout(false);
            this.ContextMenuStrip1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)this.PictureBox1).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox4).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox5).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox6).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox26).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox27).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox28).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox29).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox30).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic4).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic3).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic2).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic1).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic0).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic43).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic42).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic41).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic40).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic34).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic33).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic32).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic31).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic30).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic24).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic23).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic22).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic21).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic20).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic14).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic13).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic12).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic11).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic10).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic04).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic03).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic02).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic01).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic00).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.pic44).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.PictureBox31).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();

        }
    }
}
