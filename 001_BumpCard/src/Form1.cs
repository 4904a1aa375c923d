/*
 * Declares the control fields and disposal logic of the main window, a partial Windows Forms class
 * whose constructor hands all layout to InitializeComponent. Program.Main runs this form on the UI
 * thread, so control passes through the constructor, then through event dispatch until the window
 * closes. Dispose then frees the components container before the base form.
 */
namespace Bump_Card
{
    public partial class Form1 : System.Windows.Forms.Form
    {
        /// <summary>
        /// Container for non-control components; it stays null unless something assigns it, which
        /// is why Dispose tests it before use.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Every control field below is null until InitializeComponent runs, so nothing may touch
        /// them before this call returns.
        /// </summary>
        public Form1()
        {
            InitializeComponent();
        }

        /// <summary>
        /// disposing is true when reached through Dispose() and false from the finalizer; only in
        /// the first case may other managed objects such as the container be released, since during
        /// finalization they may already be collected.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            // Both checks matter: a finalizer call must not touch managed state, and a null
            // container means there is nothing extra to free.
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            // Called last and on both paths so the base Form still frees its own handle and child
            // controls.
            base.Dispose(disposing);
        }

        /// <summary>
        /// Fields are internal, not private, so any class in the assembly can read or drive these
        /// controls; renaming one breaks such callers, including the window test for the picture
        /// boxes.
        /// </summary>
        internal System.Windows.Forms.MenuStrip MenuStrip1;
        internal System.Windows.Forms.ToolStripMenuItem FileToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem ResetToolStripMenuItem;
        internal System.Windows.Forms.ToolStripSeparator ToolStripSeparator4;
        internal System.Windows.Forms.ToolStripMenuItem ExitToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem ViewToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem AlwaysOnTopToolStripMenuItem;
        internal System.Windows.Forms.ToolStripSeparator ToolStripSeparator1;
        internal System.Windows.Forms.ToolStripMenuItem ShowPointsWindowToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem HidePointsWindowToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem ToolsToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem SoundsOnToolStripMenuItem;
        internal System.Windows.Forms.ToolStripSeparator ToolStripSeparator3;
        internal System.Windows.Forms.ToolStripMenuItem AutoSendToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem HelpToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem AboutBumpCardToolStripMenuItem;
        internal System.Windows.Forms.ToolStripSeparator ToolStripSeparator2;
        internal System.Windows.Forms.ToolStripMenuItem HowToPlayToolStripMenuItem;
        internal System.Windows.Forms.Button btnGet;
        internal System.Windows.Forms.Button btnSend;
        internal System.Windows.Forms.Button btnBump;
        internal System.Windows.Forms.Button btnRegister;
        internal System.Windows.Forms.Button btnWTG;
        internal System.Windows.Forms.ContextMenuStrip ContextMenuStrip2;
        internal System.Windows.Forms.ToolStripMenuItem WTGDPWinnersToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem WTGWinnersToolStripMenuItem;
        internal System.Windows.Forms.Button btnGoodLuck;
        internal System.Windows.Forms.ContextMenuStrip ContextMenuStrip4;
        internal System.Windows.Forms.ToolStripMenuItem GLToolStripMenuItem;
        internal System.Windows.Forms.ToolStripMenuItem TYToolStripMenuItem;
        internal System.Windows.Forms.Button btnTYHost;
        internal System.Windows.Forms.ContextMenuStrip ContextMenuStrip3;
        internal System.Windows.Forms.ToolStripMenuItem AwwwwwToolStripMenuItem;
        internal System.Windows.Forms.RichTextBox RichTextBox1;
        internal System.Windows.Forms.RichTextBox RichTextBox2;
        internal System.Windows.Forms.Label lblBumps;
        internal System.Windows.Forms.Label Label9;
        internal System.Windows.Forms.Label lblPoints;
        internal System.Windows.Forms.Label Label6;
        internal System.Windows.Forms.Label lblRound;
        internal System.Windows.Forms.Label Label2;
        /// <summary>
        /// A NotifyIcon shows an icon in the system notification area and keeps it there until it
        /// is hidden or disposed.
        /// </summary>
        internal System.Windows.Forms.NotifyIcon NotifyIcon1;
        internal System.Windows.Forms.ContextMenuStrip ContextMenuStrip1;
        internal System.Windows.Forms.ToolStripMenuItem AboutBumpToolStripMenuItem;
        internal System.Windows.Forms.ToolStripSeparator ExitToolStripMenuItem1;
        internal System.Windows.Forms.ToolStripMenuItem ExitToolStripMenuItem2;
        /// <summary>
        /// A Windows Forms Timer raises Tick on the UI thread, so its handlers may touch these
        /// controls without marshalling.
        /// </summary>
        internal System.Windows.Forms.Timer Timer1;
        internal System.Windows.Forms.ListView NamesChanged;
        internal System.Windows.Forms.ListView NamesToChange;
        internal System.Windows.Forms.GroupBox GroupBox_settings;
        /// <summary>
        /// Ten rich text boxes, RichTextBox3 to RichTextBox12, declared out of numeric order, so
        /// their numbers do not match their position here.
        /// </summary>
        internal System.Windows.Forms.RichTextBox RichTextBox12;
        internal System.Windows.Forms.RichTextBox RichTextBox10;
        internal System.Windows.Forms.RichTextBox RichTextBox9;
        internal System.Windows.Forms.RichTextBox RichTextBox8;
        internal System.Windows.Forms.RichTextBox RichTextBox7;
        internal System.Windows.Forms.RichTextBox RichTextBox6;
        internal System.Windows.Forms.RichTextBox RichTextBox5;
        internal System.Windows.Forms.RichTextBox RichTextBox4;
        internal System.Windows.Forms.RichTextBox RichTextBox3;
        internal System.Windows.Forms.RichTextBox RichTextBox11;
        internal System.Windows.Forms.Label lblBully;
        /// <summary>
        /// Nine picture boxes, PictureBox1, 4 to 6 and 26 to 30; the window test expects each to
        /// hold an image 35 pixels wide once the form is shown.
        /// </summary>
        internal System.Windows.Forms.PictureBox PictureBox1;
        internal System.Windows.Forms.PictureBox PictureBox4;
        internal System.Windows.Forms.PictureBox PictureBox5;
        internal System.Windows.Forms.PictureBox PictureBox6;
        internal System.Windows.Forms.PictureBox PictureBox26;
        internal System.Windows.Forms.PictureBox PictureBox27;
        internal System.Windows.Forms.PictureBox PictureBox28;
        internal System.Windows.Forms.PictureBox PictureBox29;
        internal System.Windows.Forms.PictureBox PictureBox30;
        /// <summary>
        /// pic0 to pic4 are five boxes apart from the 25 two-digit ones below, whose two suffix
        /// digits each run from 0 to 4.
        /// </summary>
        internal System.Windows.Forms.PictureBox pic4;
        internal System.Windows.Forms.PictureBox pic3;
        internal System.Windows.Forms.PictureBox pic2;
        internal System.Windows.Forms.PictureBox pic1;
        internal System.Windows.Forms.PictureBox pic0;
        internal System.Windows.Forms.PictureBox pic43;
        internal System.Windows.Forms.PictureBox pic42;
        internal System.Windows.Forms.PictureBox pic41;
        internal System.Windows.Forms.PictureBox pic40;
        internal System.Windows.Forms.PictureBox pic34;
        internal System.Windows.Forms.PictureBox pic33;
        internal System.Windows.Forms.PictureBox pic32;
        internal System.Windows.Forms.PictureBox pic31;
        internal System.Windows.Forms.PictureBox pic30;
        internal System.Windows.Forms.PictureBox pic24;
        internal System.Windows.Forms.PictureBox pic23;
        internal System.Windows.Forms.PictureBox pic22;
        internal System.Windows.Forms.PictureBox pic21;
        internal System.Windows.Forms.PictureBox pic20;
        internal System.Windows.Forms.PictureBox pic14;
        internal System.Windows.Forms.PictureBox pic13;
        internal System.Windows.Forms.PictureBox pic12;
        internal System.Windows.Forms.PictureBox pic11;
        internal System.Windows.Forms.PictureBox pic10;
        internal System.Windows.Forms.PictureBox pic04;
        internal System.Windows.Forms.PictureBox pic03;
        internal System.Windows.Forms.PictureBox pic02;
        internal System.Windows.Forms.PictureBox pic01;
        internal System.Windows.Forms.PictureBox pic00;
        /// <summary>
        /// pic44 completes the 25 two-digit boxes, declared out of order after pic00.
        /// </summary>
        internal System.Windows.Forms.PictureBox pic44;
        /// <summary>
        /// PictureBox31 is not among the nine boxes the window test checks.
        /// </summary>
        internal System.Windows.Forms.PictureBox PictureBox31;
    }
}
