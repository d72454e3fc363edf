/*
 * Displays a document in an embedded viewer control, marks every case-insensitive occurrence of
 * "the" with one of three rotating highlight styles, and lets the menus jump between those marks.
 * The constructor builds the menus, then InitializeApplication reads the sample file name,
 * allocates a native three-entry mark table, registers highlight styles 1 to 3 and opens the
 * sample file. Each successful OpenAFile call runs HighlightWords, which reads the view's raw text
 * chunk by chunk and adds one annotation per match, tagging it with a mark from the table. The
 * GotoAnno handlers pass those same mark values as masks, and Dispose frees the native table
 * through CleanUp.
 */
#pragma warning disable 108, 114
using System;
using System.Drawing;
using System.Windows.Forms;
using System.ComponentModel;
using System.Runtime.InteropServices;

using OUTSIDEXLib;
using OITUtilities;

namespace SearchAnnoCPP
{
	/// <summary>
	/// Summary description for SearchAnnoCPPForm.
	/// </summary>
	public class SearchAnnoCPPForm : System.Windows.Forms.Form
	{
		#region Windows Form Controls Declarations
		internal System.Windows.Forms.MenuStrip m_MainMenu;
		internal System.Windows.Forms.ToolStripMenuItem FileToolStripMenuItem;
		internal System.Windows.Forms.ToolStripMenuItem OpenToolStripMenuItem;
		internal System.Windows.Forms.ToolStripMenuItem returnToolStripMenuItem1;
		internal System.Windows.Forms.ToolStripMenuItem closeToolStripMenuItem1;
		internal System.Windows.Forms.ToolStripMenuItem PrintToolStripMenuItem;
		internal System.Windows.Forms.ToolStripSeparator toolStripSeparator2;
		internal System.Windows.Forms.ToolStripMenuItem ExitToolStripMenuItem;
		internal System.Windows.Forms.ToolStripMenuItem EditToolStripMenuItem;
		internal System.Windows.Forms.ToolStripMenuItem CopyToolStripMenuItem;
		internal System.Windows.Forms.ToolStripMenuItem FindToolStripMenuItem;
		internal System.Windows.Forms.ToolStripMenuItem FindTheToolStripMenuItem;
		internal System.Windows.Forms.ToolStripMenuItem FindAgainToolStripMenuItem;
		private  System.Windows.Forms.ToolStripMenuItem GototoolStripMenuItem;
		private  System.Windows.Forms.ToolStripMenuItem firstToolStripMenuItem;
		private  System.Windows.Forms.ToolStripMenuItem firstitemToolStripMenuItem;
		private  System.Windows.Forms.ToolStripMenuItem firstS1ToolStripMenuItem;
		private  System.Windows.Forms.ToolStripMenuItem firstS2ToolStripMenuItem;
		private System.Windows.Forms.ToolStripMenuItem firstS3ToolStripMenuItem;
		private System.Windows.Forms.ToolStripMenuItem nextToolStripMenuItem;
		private System.Windows.Forms.ToolStripMenuItem NextitemtoolStripMenuItem;
		private System.Windows.Forms.ToolStripMenuItem NextS1toolStripMenuItem;
		private System.Windows.Forms.ToolStripMenuItem NextS2toolStripMenuItem;
		private System.Windows.Forms.ToolStripMenuItem NextS3ToolStripMenuItem;
		private System.Windows.Forms.ToolStripMenuItem prevToolStripMenuItem;
		private System.Windows.Forms.ToolStripMenuItem PrevItemtoolStripMenuItem;
		private System.Windows.Forms.ToolStripMenuItem PrevS1toolStripMenuItem;
		private System.Windows.Forms.ToolStripMenuItem PrevS2toolStripMenuItem;
		private System.Windows.Forms.ToolStripMenuItem PrevS3toolStripMenuItem;
		private System.Windows.Forms.ToolStripMenuItem lastToolStripMenuItem;
		private System.Windows.Forms.ToolStripMenuItem LastItemtoolStripMenuItem;
		private System.Windows.Forms.ToolStripMenuItem LastS1toolStripMenuItem;
		private System.Windows.Forms.ToolStripMenuItem LastS2toolStripMenuItem;
		private System.Windows.Forms.ToolStripMenuItem LastS3toolStripMenuItem;
		internal System.Windows.Forms.ToolStripMenuItem HelpToolStripMenuItem;
		internal System.Windows.Forms.ToolStripMenuItem AboutToolStripMenuItem;
		/// <summary>
		/// Viewer control that fills the client area below the menu; the file, search, highlight,
		/// print and navigation handlers in this form all work through it.
		/// </summary>
		private AxOUTSIDEXLib.Axoixctrl m_MainOIX;

		// Required designer variable.
		private System.ComponentModel.Container components = null;
		
		#endregion

		#region class members
		
		/// <summary>
		/// Path from MiscUtils.GetAnnotateFilename, read once at startup; OpenAFile(true) views it
		/// both at startup and from the Return menu item.
		/// </summary>
		private string strSampleFile;
		/// <summary>
		/// Native buffer of three ints, allocated in InitializeApplication and freed in CleanUp;
		/// entry i holds the mark bits for highlight style i + 1. It stays null until allocated, so
		/// CleanUp can tell whether there is anything to free.
		/// </summary>
		private unsafe int* nListMarks;

		#endregion

		#region Construction and Destruction
		/// <summary>
		/// If either initialization step throws, the finally block disposes the form, marks block
		/// included, before the exception leaves the constructor.
		/// </summary>
		public unsafe SearchAnnoCPPForm()
		{
			// Becomes true only if both initialization calls return, so the finally block can tell
			// a failed construction from a good one.
			bool fOk = false;
			try
			{
				nListMarks = null;
			
				//
				// Required for Windows Form Designer support
				//
				InitializeComponent();

				// Must come after InitializeComponent, because it calls HiliteStyle and ViewFile
				// on m_MainOIX, which InitializeComponent creates.
				InitializeApplication();
				fOk = true;

			}
			finally
			{
				// Dispose(true) runs CleanUp, which skips nListMarks while it is still null, so a
				// failure before the allocation is handled as well.
				if (!fOk) Dispose(true);
			}
		}

		/// <summary>
		/// Frees the native mark table and the designer container, checking each for null;
		/// resetting nListMarks to null means a second call leaves it alone.
		/// </summary>
		private unsafe void CleanUp()
		{
			if (nListMarks != null)
				Marshal.FreeHGlobal((IntPtr)nListMarks);
			nListMarks = null;

			if( components != null )
				components.Dispose();
		}
		#endregion

		#region Windows Form Designer generated code
		/// <summary>
		/// Builds the File, Edit, GotoAnno and Help menus, where First, Next, Prev and Last each
		/// hold an Item entry and three style entries, and wires each leaf item's Click to one of
		/// the handlers below.
		/// </summary>
		private void InitializeComponent()
		{
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(SearchAnnoCPPForm));
			this.m_MainMenu = new System.Windows.Forms.MenuStrip();
			this.FileToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.OpenToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.returnToolStripMenuItem1 = new System.Windows.Forms.ToolStripMenuItem();
			this.closeToolStripMenuItem1 = new System.Windows.Forms.ToolStripMenuItem();
			this.PrintToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.toolStripSeparator2 = new System.Windows.Forms.ToolStripSeparator();
			this.ExitToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.EditToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.CopyToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.FindToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.FindTheToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.FindAgainToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.GototoolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.firstToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.firstitemToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.firstS1ToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.firstS2ToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.firstS3ToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.nextToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.NextitemtoolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.NextS1toolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.NextS2toolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.NextS3ToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.prevToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.PrevItemtoolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.PrevS1toolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.PrevS2toolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.PrevS3toolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.lastToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.LastItemtoolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.LastS1toolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.LastS2toolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.LastS3toolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.HelpToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.AboutToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.m_MainOIX = new AxOUTSIDEXLib.Axoixctrl();
			this.m_MainMenu.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.m_MainOIX)).BeginInit();
			this.SuspendLayout();
			// 
			// m_MainMenu
			// 
			this.m_MainMenu.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
																this.FileToolStripMenuItem,
																this.EditToolStripMenuItem,
																this.GototoolStripMenuItem,
																this.HelpToolStripMenuItem});
			this.m_MainMenu.Location = new System.Drawing.Point(0, 0);
			this.m_MainMenu.Name = "m_MainMenu";
			this.m_MainMenu.Size = new System.Drawing.Size(792, 24);
			this.m_MainMenu.TabIndex = 2;
			this.m_MainMenu.Text = "MenuStrip1";
			// 
			// FileToolStripMenuItem
			// 
			this.FileToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
																this.OpenToolStripMenuItem,
																this.returnToolStripMenuItem1,
																this.closeToolStripMenuItem1,
																this.PrintToolStripMenuItem,
																this.toolStripSeparator2,
																this.ExitToolStripMenuItem});
			this.FileToolStripMenuItem.Name = "FileToolStripMenuItem";
			this.FileToolStripMenuItem.ShortcutKeys = ((System.Windows.Forms.Keys)((System.Windows.Forms.Keys.Control | System.Windows.Forms.Keys.O)));
			this.FileToolStripMenuItem.Size = new System.Drawing.Size(35, 20);
			this.FileToolStripMenuItem.Text = "&File";
			// 
			// OpenToolStripMenuItem
			// 
			this.OpenToolStripMenuItem.Image = ((System.Drawing.Image)(resources.GetObject("OpenToolStripMenuItem.Image")));
			this.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta;
			this.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem";
			this.OpenToolStripMenuItem.ShortcutKeys = ((System.Windows.Forms.Keys)((System.Windows.Forms.Keys.Control | System.Windows.Forms.Keys.O)));
			this.OpenToolStripMenuItem.Size = new System.Drawing.Size(189, 22);
			this.OpenToolStripMenuItem.Text = "&Open";
			this.OpenToolStripMenuItem.Click += new System.EventHandler(this.OnFileOpen);
			// 
			// returnToolStripMenuItem1
			// 
			this.returnToolStripMenuItem1.Name = "returnToolStripMenuItem1";
			this.returnToolStripMenuItem1.Size = new System.Drawing.Size(189, 22);
			this.returnToolStripMenuItem1.Text = "Return to Annotate.doc";
			this.returnToolStripMenuItem1.Click += new System.EventHandler(this.OnFileReturn);
			// 
			// closeToolStripMenuItem1
			// 
			this.closeToolStripMenuItem1.Name = "closeToolStripMenuItem1";
			this.closeToolStripMenuItem1.ShortcutKeys = ((System.Windows.Forms.Keys)((System.Windows.Forms.Keys.Control | System.Windows.Forms.Keys.W)));
			this.closeToolStripMenuItem1.Size = new System.Drawing.Size(189, 22);
			this.closeToolStripMenuItem1.Text = "Close";
			this.closeToolStripMenuItem1.Click += new System.EventHandler(this.OnFileClose);
			// 
			// PrintToolStripMenuItem
			// 
			this.PrintToolStripMenuItem.Image = ((System.Drawing.Image)(resources.GetObject("PrintToolStripMenuItem.Image")));
			this.PrintToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta;
			this.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem";
			this.PrintToolStripMenuItem.ShortcutKeys = ((System.Windows.Forms.Keys)((System.Windows.Forms.Keys.Control | System.Windows.Forms.Keys.P)));
			this.PrintToolStripMenuItem.Size = new System.Drawing.Size(189, 22);
			this.PrintToolStripMenuItem.Text = "&Print";
			this.PrintToolStripMenuItem.Click += new System.EventHandler(this.OnFilePrint);
			// 
			// toolStripSeparator2
			// 
			this.toolStripSeparator2.Name = "toolStripSeparator2";
			this.toolStripSeparator2.Size = new System.Drawing.Size(186, 6);
			// 
			// ExitToolStripMenuItem
			// 
			this.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem";
			this.ExitToolStripMenuItem.Size = new System.Drawing.Size(189, 22);
			this.ExitToolStripMenuItem.Text = "E&xit";
			this.ExitToolStripMenuItem.Click += new System.EventHandler(this.OnAppExit);
			// 
			// EditToolStripMenuItem
			// 
			this.EditToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
																this.CopyToolStripMenuItem,
																this.FindToolStripMenuItem,
																this.FindTheToolStripMenuItem,
																this.FindAgainToolStripMenuItem});
			this.EditToolStripMenuItem.Name = "EditToolStripMenuItem";
			this.EditToolStripMenuItem.Size = new System.Drawing.Size(37, 20);
			this.EditToolStripMenuItem.Text = "&Edit";
			// 
			// CopyToolStripMenuItem
			// 
			this.CopyToolStripMenuItem.Image = ((System.Drawing.Image)(resources.GetObject("CopyToolStripMenuItem.Image")));
			this.CopyToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta;
			this.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem";
			this.CopyToolStripMenuItem.ShortcutKeys = ((System.Windows.Forms.Keys)((System.Windows.Forms.Keys.Control | System.Windows.Forms.Keys.C)));
			this.CopyToolStripMenuItem.Size = new System.Drawing.Size(143, 22);
			this.CopyToolStripMenuItem.Text = "&Copy";
			this.CopyToolStripMenuItem.Click += new System.EventHandler(this.OnEditCopy);
			// 
			// FindToolStripMenuItem
			// 
			this.FindToolStripMenuItem.Name = "FindToolStripMenuItem";
			this.FindToolStripMenuItem.ShortcutKeys = ((System.Windows.Forms.Keys)((System.Windows.Forms.Keys.Control | System.Windows.Forms.Keys.F)));
			this.FindToolStripMenuItem.Size = new System.Drawing.Size(143, 22);
			this.FindToolStripMenuItem.Text = "&Find";
			this.FindToolStripMenuItem.Click += new System.EventHandler(this.OnEditFind);
			// 
			// FindTheToolStripMenuItem
			// 
			this.FindTheToolStripMenuItem.Name = "FindTheToolStripMenuItem";
			this.FindTheToolStripMenuItem.Size = new System.Drawing.Size(143, 22);
			this.FindTheToolStripMenuItem.Text = "Find \"the\"";
			this.FindTheToolStripMenuItem.Click += new System.EventHandler(this.OnFindThe);
			// 
			// FindAgainToolStripMenuItem
			// 
			this.FindAgainToolStripMenuItem.Name = "FindAgainToolStripMenuItem";
			this.FindAgainToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3;
			this.FindAgainToolStripMenuItem.Size = new System.Drawing.Size(143, 22);
			this.FindAgainToolStripMenuItem.Text = "Find &Again";
			this.FindAgainToolStripMenuItem.Click += new System.EventHandler(this.OnFindAgain);
			// 
			// GototoolStripMenuItem
			// 
			this.GototoolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
																this.firstToolStripMenuItem,
																this.nextToolStripMenuItem,
																this.prevToolStripMenuItem,
																this.lastToolStripMenuItem});
			this.GototoolStripMenuItem.Name = "GototoolStripMenuItem";
			this.GototoolStripMenuItem.Size = new System.Drawing.Size(67, 20);
			this.GototoolStripMenuItem.Text = "GotoAnno";
			// 
			// firstToolStripMenuItem
			// 
			this.firstToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
																this.firstitemToolStripMenuItem,
																this.firstS1ToolStripMenuItem,
																this.firstS2ToolStripMenuItem,
																this.firstS3ToolStripMenuItem});
			this.firstToolStripMenuItem.Name = "firstToolStripMenuItem";
			this.firstToolStripMenuItem.Size = new System.Drawing.Size(97, 22);
			this.firstToolStripMenuItem.Text = "First";
			// 
			// firstitemToolStripMenuItem
			// 
			this.firstitemToolStripMenuItem.Name = "firstitemToolStripMenuItem";
			this.firstitemToolStripMenuItem.ShortcutKeys = ((System.Windows.Forms.Keys)((System.Windows.Forms.Keys.Alt | System.Windows.Forms.Keys.D1)));
			this.firstitemToolStripMenuItem.Size = new System.Drawing.Size(145, 22);
			this.firstitemToolStripMenuItem.Text = "Item";
			this.firstitemToolStripMenuItem.Click += new System.EventHandler(this.OnFirstItem);
			// 
			// firstS1ToolStripMenuItem
			// 
			this.firstS1ToolStripMenuItem.Name = "firstS1ToolStripMenuItem";
			this.firstS1ToolStripMenuItem.Size = new System.Drawing.Size(145, 22);
			this.firstS1ToolStripMenuItem.Text = "Yellow on Blue";
			this.firstS1ToolStripMenuItem.Click += new System.EventHandler(this.OnFirstStyle1);
			// 
			// firstS2ToolStripMenuItem
			// 
			this.firstS2ToolStripMenuItem.Name = "firstS2ToolStripMenuItem";
			this.firstS2ToolStripMenuItem.Size = new System.Drawing.Size(145, 22);
			this.firstS2ToolStripMenuItem.Text = "Black on Green";
			this.firstS2ToolStripMenuItem.Click += new System.EventHandler(this.OnFirstStyle2);
			// 
			// firstS3ToolStripMenuItem
			// 
			this.firstS3ToolStripMenuItem.Name = "firstS3ToolStripMenuItem";
			this.firstS3ToolStripMenuItem.Size = new System.Drawing.Size(145, 22);
			this.firstS3ToolStripMenuItem.Text = "White on Gray";
			this.firstS3ToolStripMenuItem.Click += new System.EventHandler(this.OnFirstStyle3);
			// 
			// nextToolStripMenuItem
			// 
			this.nextToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
																this.NextitemtoolStripMenuItem,
																this.NextS1toolStripMenuItem,
																this.NextS2toolStripMenuItem,
																this.NextS3ToolStripMenuItem});
			this.nextToolStripMenuItem.Name = "nextToolStripMenuItem";
			this.nextToolStripMenuItem.Size = new System.Drawing.Size(97, 22);
			this.nextToolStripMenuItem.Text = "Next";
			// 
			// NextitemtoolStripMenuItem
			// 
			this.NextitemtoolStripMenuItem.Name = "NextitemtoolStripMenuItem";
			this.NextitemtoolStripMenuItem.ShortcutKeys = ((System.Windows.Forms.Keys)((System.Windows.Forms.Keys.Alt | System.Windows.Forms.Keys.D2)));
			this.NextitemtoolStripMenuItem.Size = new System.Drawing.Size(145, 22);
			this.NextitemtoolStripMenuItem.Text = "Item";
			this.NextitemtoolStripMenuItem.Click += new System.EventHandler(this.OnNextItem);
			// 
			// NextS1toolStripMenuItem
			// 
			this.NextS1toolStripMenuItem.Name = "NextS1toolStripMenuItem";
			this.NextS1toolStripMenuItem.Size = new System.Drawing.Size(145, 22);
			this.NextS1toolStripMenuItem.Text = "Yellow on Blue";
			this.NextS1toolStripMenuItem.Click += new System.EventHandler(this.OnNextStyle1);
			// 
			// NextS2toolStripMenuItem
			// 
			this.NextS2toolStripMenuItem.Name = "NextS2toolStripMenuItem";
			this.NextS2toolStripMenuItem.Size = new System.Drawing.Size(145, 22);
			this.NextS2toolStripMenuItem.Text = "Black on Green";
			this.NextS2toolStripMenuItem.Click += new System.EventHandler(this.OnNextStyle2);
			// 
			// NextS3ToolStripMenuItem
			// 
			this.NextS3ToolStripMenuItem.Name = "NextS3ToolStripMenuItem";
			this.NextS3ToolStripMenuItem.Size = new System.Drawing.Size(145, 22);
			this.NextS3ToolStripMenuItem.Text = "White on Gray";
			this.NextS3ToolStripMenuItem.Click += new System.EventHandler(this.OnNextStyle3);
			// 
			// prevToolStripMenuItem
			// 
			this.prevToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
																this.PrevItemtoolStripMenuItem,
																this.PrevS1toolStripMenuItem,
																this.PrevS2toolStripMenuItem,
																this.PrevS3toolStripMenuItem});
			this.prevToolStripMenuItem.Name = "prevToolStripMenuItem";
			this.prevToolStripMenuItem.Size = new System.Drawing.Size(97, 22);
			this.prevToolStripMenuItem.Text = "Prev";
			// 
			// PrevItemtoolStripMenuItem
			// 
			this.PrevItemtoolStripMenuItem.Name = "PrevItemtoolStripMenuItem";
			this.PrevItemtoolStripMenuItem.ShortcutKeys = ((System.Windows.Forms.Keys)((System.Windows.Forms.Keys.Alt | System.Windows.Forms.Keys.D3)));
			this.PrevItemtoolStripMenuItem.Size = new System.Drawing.Size(145, 22);
			this.PrevItemtoolStripMenuItem.Text = "Item";
			this.PrevItemtoolStripMenuItem.Click += new System.EventHandler(this.OnPrevItem);
			// 
			// PrevS1toolStripMenuItem
			// 
			this.PrevS1toolStripMenuItem.Name = "PrevS1toolStripMenuItem";
			this.PrevS1toolStripMenuItem.Size = new System.Drawing.Size(145, 22);
			this.PrevS1toolStripMenuItem.Text = "Yellow on Blue";
			this.PrevS1toolStripMenuItem.Click += new System.EventHandler(this.OnPrevStyle1);
			// 
			// PrevS2toolStripMenuItem
			// 
			this.PrevS2toolStripMenuItem.Name = "PrevS2toolStripMenuItem";
			this.PrevS2toolStripMenuItem.Size = new System.Drawing.Size(145, 22);
			this.PrevS2toolStripMenuItem.Text = "Black on Green";
			this.PrevS2toolStripMenuItem.Click += new System.EventHandler(this.OnPrevStyle2);
			// 
			// PrevS3toolStripMenuItem
			// 
			this.PrevS3toolStripMenuItem.Name = "PrevS3toolStripMenuItem";
			this.PrevS3toolStripMenuItem.Size = new System.Drawing.Size(145, 22);
			this.PrevS3toolStripMenuItem.Text = "White on Gray";
			this.PrevS3toolStripMenuItem.Click += new System.EventHandler(this.OnPrevStyle3);
			// 
			// lastToolStripMenuItem
			// 
			this.lastToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
																this.LastItemtoolStripMenuItem,
																this.LastS1toolStripMenuItem,
																this.LastS2toolStripMenuItem,
																this.LastS3toolStripMenuItem});
			this.lastToolStripMenuItem.Name = "lastToolStripMenuItem";
			this.lastToolStripMenuItem.Size = new System.Drawing.Size(97, 22);
			this.lastToolStripMenuItem.Text = "Last";
			// 
			// LastItemtoolStripMenuItem
			// 
			this.LastItemtoolStripMenuItem.Name = "LastItemtoolStripMenuItem";
			this.LastItemtoolStripMenuItem.ShortcutKeys = ((System.Windows.Forms.Keys)((System.Windows.Forms.Keys.Alt | System.Windows.Forms.Keys.D4)));
			this.LastItemtoolStripMenuItem.Size = new System.Drawing.Size(145, 22);
			this.LastItemtoolStripMenuItem.Text = "Item";
			this.LastItemtoolStripMenuItem.Click += new System.EventHandler(this.OnLastItem);
			// 
			// LastS1toolStripMenuItem
			// 
			this.LastS1toolStripMenuItem.Name = "LastS1toolStripMenuItem";
			this.LastS1toolStripMenuItem.Size = new System.Drawing.Size(145, 22);
			this.LastS1toolStripMenuItem.Text = "Yellow on Blue";
			this.LastS1toolStripMenuItem.Click += new System.EventHandler(this.OnLastStyle1);
			// 
			// LastS2toolStripMenuItem
			// 
			this.LastS2toolStripMenuItem.Name = "LastS2toolStripMenuItem";
			this.LastS2toolStripMenuItem.Size = new System.Drawing.Size(145, 22);
			this.LastS2toolStripMenuItem.Text = "Black on Green";
			this.LastS2toolStripMenuItem.Click += new System.EventHandler(this.OnLastStyle2);
			// 
			// LastS3toolStripMenuItem
			// 
			this.LastS3toolStripMenuItem.Name = "LastS3toolStripMenuItem";
			this.LastS3toolStripMenuItem.Size = new System.Drawing.Size(145, 22);
			this.LastS3toolStripMenuItem.Text = "White on Gray";
			this.LastS3toolStripMenuItem.Click += new System.EventHandler(this.OnLastStyle3);
			// 
			// HelpToolStripMenuItem
			// 
			this.HelpToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
																this.AboutToolStripMenuItem});
			this.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem";
			this.HelpToolStripMenuItem.Size = new System.Drawing.Size(40, 20);
			this.HelpToolStripMenuItem.Text = "&Help";
			// 
			// AboutToolStripMenuItem
			// 
			this.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem";
			this.AboutToolStripMenuItem.Size = new System.Drawing.Size(115, 22);
			this.AboutToolStripMenuItem.Text = "&About...";
			this.AboutToolStripMenuItem.Click += new System.EventHandler(this.OnHelpAbout);
			// 
			// m_MainOIX
			// 
			this.m_MainOIX.Dock = System.Windows.Forms.DockStyle.Fill;
			this.m_MainOIX.Enabled = true;
			this.m_MainOIX.Location = new System.Drawing.Point(0, 24);
			this.m_MainOIX.Name = "m_MainOIX";
			this.m_MainOIX.OcxState = ((System.Windows.Forms.AxHost.State)(resources.GetObject("m_MainOIX.OcxState")));
			this.m_MainOIX.Size = new System.Drawing.Size(792, 442);
			this.m_MainOIX.TabIndex = 3;

			// 
			// SearchAnnoCPPForm
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6, 13);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(792, 466);
			this.Controls.Add(this.m_MainOIX);
			this.Controls.Add(this.m_MainMenu);
			this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
			this.Name = "SearchAnnoCPPForm";
			this.Text = "CPP SearchAnno";
			this.m_MainMenu.ResumeLayout(false);
			this.m_MainMenu.PerformLayout();
			((System.ComponentModel.ISupportInitialize)(this.m_MainOIX)).EndInit();
			this.ResumeLayout(false);
			this.PerformLayout();

		}
		#endregion

		#region Initialization of Application
		
        /// <summary>
        /// Order matters: the mark table and styles 1 to 3 must exist before OpenAFile, because a
        /// successful open immediately runs HighlightWords, which reads nListMarks and uses those
        /// style ids. AllocHGlobal(12) gives room for exactly three 4-byte ints, one per style.
        /// </summary>
        private unsafe void InitializeApplication()
        {
            // Get Annotate.doc File Name
            strSampleFile = MiscUtils.GetAnnotateFilename();

            // Initialize Marks
            nListMarks = (int*)Marshal.AllocHGlobal(12).ToPointer();

            *nListMarks = 3 << 23;
            *(nListMarks + 1) = 5 << 23;
            *(nListMarks + 2) = 9 << 23;

            // Load Styles used for highlights

            m_MainOIX.HiliteStyle (1, 3, 0x00FFFF, 0xFF0000, 0);
            // Style ids 1, 2 and 3 are the ids HighlightWords passes as nStyleIndex + 1, so adding
            // a fourth style also means growing nListMarks and changing the modulo in
            // HighlightWords.
            m_MainOIX.HiliteStyle (2, 3, 0x000000, 0x00FF00, 0);
            m_MainOIX.HiliteStyle (3, 3, 0xFFFFFF, 0x808080, 0);

            // Open File
            OpenAFile(true);

        }
		
        /// <summary>
        /// With bdefault true, views the sample file in strSampleFile; with false, calls ViewFile
        /// with true and an empty name, which is what the Open menu item uses.
        /// </summary>
        private void OpenAFile(bool bdefault)
        {
            int nResult;
            if (bdefault)
            {
                nResult = m_MainOIX.ViewFile(false, strSampleFile);
            }
            else
            {
                nResult = m_MainOIX.ViewFile(true, "");
            }

            // A nonzero result counts as success: the title is built from the control's file info,
            // so display name a.doc, id name X and id 5 give "CPP SearchAnno a.doc - X(5)", and
            // highlights are added. A zero result falls back to the bare caption.
            if (nResult != 0)
            {
                short nFileId = m_MainOIX.FileInfoFileId;
                this.Text = "CPP SearchAnno " + m_MainOIX.FileInfoDisplayName + " - " +
                            m_MainOIX.FileInfoFileIdName + "(" + nFileId + ")";
                // Show Highlights
                HighlightWords();
            }
            else
            {
                this.Text = "CPP SearchAnno";
            }
        }
		
		#endregion

        #region Search and Mark words in the View
		
        /// <summary>
        /// Walks the view's raw text in chunks, finds each case-insensitive "the", converts its
        /// character offsets to positions with SetActualCount and adds a highlight spanning those
        /// three characters. nCount runs across all chunks, so the style rotation and the low bits
        /// of each mark continue from one chunk to the next.
        /// </summary>
        private unsafe void HighlightWords()
        {
            // Get ALL the text that is currently displayed
            int nRawTextOffset = 0;
            // The first chunk is requested at offset 0 and its return value is ignored; later
            // chunks are requested at the bottom of the outer loop.
            m_MainOIX.GetRawText(0);
            string strRawText = m_MainOIX.RawTextString;

            int nRawTextLength = m_MainOIX.RawTextLength;

            // Instance NE OixPos variables for passing to AddAnnotationHilite
            OUTSIDEXLib.OixPos StartPosition = new OUTSIDEXLib.OixPosClass();
            // The same two position objects are reused for every match; SetActualCount resets them
            // before each AddAnnotationHilite call.
            OUTSIDEXLib.OixPos EndPosition = new OUTSIDEXLib.OixPosClass();

            // If the marks are longer than 65535 token id positions, you need to set the 
            // long versions of Start and End given in re_valueToken = Line*65535 + Token
            int nCount = 0;

            // Loop through every match
            int nMatchFound;
            // Each pass handles one chunk; nRawTextOffset is the absolute offset of the chunk's
            // first character, so adding it turns chunk-relative offsets into document offsets.
            do
            {
                // Lowercase the buffer because we don't care about case sensitivity
                strRawText = strRawText.ToLower();
                // Find a match for the search string
                int nFoundToken = strRawText.IndexOf("the");
                // Adjust the start position based on the origin of strRawtext
                int nAfterToken = 0;

                // Loop through all matches in strRawText
                if (nFoundToken != -1)
                {
                    // nFoundToken is relative to the shortened buffer, nAfterToken counts the
                    // characters already removed, and nMatchLen is the end of the match in the
                    // current buffer rather than a length. For chunk text "the cat the", the first
                    // match gives start 0 and end 3; Remove(0, 3) leaves " cat the", IndexOf gives
                    // 5 and nAfterToken is 3, so the second match spans 8 to 11, its place in the
                    // original text.
                    do
                    {
                        // Search Results are absolute
                        int nMatchLen = nFoundToken + 3; // size of search string

                        // Position in DOM
                        m_MainOIX.SetActualCount(StartPosition, nAfterToken + nFoundToken + nRawTextOffset);

                        // Position in DOM
                        m_MainOIX.SetActualCount(EndPosition, nAfterToken + nMatchLen + nRawTextOffset);

                        // Styles rotate 0, 1, 2. For example, nCount 7 gives 1, which is mark
                        // 5 << 23 and style id 2.
                        int nStyleIndex = nCount % 3;
                        // The value token ORs the style's mark bits with nCount; for example,
                        // nCount 3 gives index 0, token (3 << 23) | 3 and style id 1. The GotoAnno
                        // handlers pass these mark values as masks to find annotations by style.
                        m_MainOIX.AddAnnotationHilite(nListMarks[nStyleIndex] | nCount, // re_valueToken
                                                      (short)(nStyleIndex + 1),         // re_idStyle
                                                      0, // re_status
                                                      0, // re_priority
                                                      0, // re_dataSource
                                                      null, // re_var_dataSource
                                                      StartPosition, // re_varStart
                                                      EndPosition); // re_varEnd
                        // Adjust the buffer to search
                        strRawText = strRawText.Remove(0, nMatchLen);

                        // Find Next match
                        nFoundToken = strRawText.IndexOf("the");

                        // Adjust the position for tokens not found for next iteration
                        nAfterToken += nMatchLen;
                        // Increase the mark type - limit to 3 different styles
                        ++nCount;
                    }
                    while (nFoundToken != -1); // match found
                }

                // Get more text if needed
                nRawTextOffset = m_MainOIX.RawTextOffset + nRawTextLength;
                // The next chunk starts right after the one just searched; a zero return ends the
                // outer loop, and otherwise the new text is searched on the next pass.
                nMatchFound = m_MainOIX.GetRawText(nRawTextOffset);
                strRawText = m_MainOIX.RawTextString;
                nRawTextLength = strRawText.Length;
            }
            while (nMatchFound != 0); // need to do more search because we had more text
        }

        #endregion

		#region Event Handler
		
        private void OnFileOpen(object sender, System.EventArgs e)
        {
            // Open a file from the file system
            OpenAFile(false);
        }

        /// <summary>
        /// Reloads the sample file, which also runs HighlightWords on it again.
        /// </summary>
        private void OnFileReturn(object sender, System.EventArgs e)
        {
            // Go Back to the annotate.doc file
            OpenAFile(true);
        }

        /// <summary>
        /// Clear empties the view, and the title is reset to the same caption OpenAFile uses when
        /// opening fails.
        /// </summary>
        private void OnFileClose(object sender, System.EventArgs e)
        {
            // Close the document
            m_MainOIX.Clear();
            this.Text = "CPP SearchAnno";
        }

        private void OnFilePrint(object sender, System.EventArgs e)
        {
            m_MainOIX.PrintOI(1  /* nShowSetup */,
                              0 /*nWhatToPrint*/,
                              1 /* nAnnotationsToPrint */,
                              0 /*nPrintOrientation*/);
         }

        private void OnAppExit(object sender, System.EventArgs e)
        {
            // Exit the application
           Close();
        }

        private void OnEditCopy(object sender, System.EventArgs e)
        {
            m_MainOIX.CopyToClip(); // Copy what is displayed to the clipboard
        }

        private void OnHelpAbout(object sender, System.EventArgs e)
        {
            // Show about dialog
		    OITUtilAboutBox.OITUtilShowAboutBox( "SearchAnnoCPP",          //Application Name
                                      "SearchAnnoCPP.NET",      //Application Name
                                      "Sample application to demonstrate searching and Annotations using C++");
        }

        /// <summary>
        /// Unlike OnFindThe, this passes search type 1 with an empty search string, so this code
        /// does not fix the search text.
        /// </summary>
        private void OnEditFind(object sender, System.EventArgs e)
        {
            // Call the Find Dialog
            m_MainOIX.Search(1 /* nSearchType */,
                             ""/*strSearchFor*/ /* Leave blank This needs to go in dialog box.*/,
                             2 /* nDirection - Always search from first selected text at top of view and go forward */,
                             4  /* nMatch string match marks must match exactly   */,
                             1/* nHighlight  Highlight all matches in case user closes search results pane*/);
        }

        private void OnFindThe(object sender, System.EventArgs e)
        {
            // Find the word 'the'
            m_MainOIX.Search(0 /* nSearchType - Always use text search */,
                             "the"/*strSearchFor*/,
			                 2 /*nDirection*/,
			                 4 /*nMatch*/,
			                 1/*nHighlight*/);
        }
		
        private void OnFindAgain(object sender, System.EventArgs e)
        {
            // Search using the above criteria
            m_MainOIX.SearchNext(0);
        }


        /// <summary>
        /// Every GotoAnno handler follows this pattern: the first argument picks the direction (0
        /// first, 3 next, 2 previous, 1 last, as labelled in the Item handlers) and the third is
        /// the mask. 1 &lt;&lt; 23 is used for any style, while 3 &lt;&lt; 23, 5 &lt;&lt; 23 and 9
        /// &lt;&lt; 23 equal the entries of nListMarks for styles 1, 2 and 3.
        /// </summary>
        private void OnFirstItem(object sender, System.EventArgs e)
        {
            // get the first mark in view no matter what it's style is
            m_MainOIX.GotoAnnotation(0 /* first */,
                                     1, /*nHowToGotoAnno*/
                                     1 << 23 /*lngAnnoMask - any style*/);
        }

        /// <summary>
        /// Mask 3 &lt;&lt; 23 equals nListMarks[0], which HighlightWords uses for matches 0, 3, 6
        /// and so on.
        /// </summary>
        private void OnFirstStyle1(object sender, System.EventArgs e)
        {
            // get the first mark in view only if it is style 1
            m_MainOIX.GotoAnnotation(0,
                                     1,
                                     3 << 23);
        }

        /// <summary>
        /// Mask 5 &lt;&lt; 23 equals nListMarks[1], used for matches 1, 4, 7 and so on.
        /// </summary>
        private void OnFirstStyle2(object sender, System.EventArgs e)
        {
            // get the first mark in view only if it is style 2
            m_MainOIX.GotoAnnotation(0,
                                     1,
                                     5 << 23);
        }

        /// <summary>
        /// Mask 9 &lt;&lt; 23 equals nListMarks[2], used for matches 2, 5, 8 and so on.
        /// </summary>
        private void OnFirstStyle3(object sender, System.EventArgs e)
        {
            // get the first mark in view only if it is style 3
            m_MainOIX.GotoAnnotation(0,
                                     1,
                                     9 << 23);
        }

        /// <summary>
        /// The Next, Prev and Last Item handlers reuse the 1 &lt;&lt; 23 mask; only the direction
        /// argument differs from OnFirstItem.
        /// </summary>
        private void OnNextItem(object sender, System.EventArgs e)
        {
            // get next mark in view no matter what it's style is
            m_MainOIX.GotoAnnotation(3 /* next */,
                                     1,
                                     1 << 23);
        }

        private void OnNextStyle1(object sender, System.EventArgs e)
        {
            // get the next mark in view only if it is style 1
            m_MainOIX.GotoAnnotation(3,
                                     1,
                                     3 << 23);
        }

        private void OnNextStyle2(object sender, System.EventArgs e)
        {
            // get the next mark in view only if it is style 2
            m_MainOIX.GotoAnnotation(3,
                                     1,
                                     5 << 23);
        }

        private void OnNextStyle3(object sender, System.EventArgs e)
        {
            // get the next mark in view only if it is style 3
            m_MainOIX.GotoAnnotation(3,
                                     1,
                                     9 << 23);
        }

        private void OnPrevItem(object sender, System.EventArgs e)
        {
            // get Prev mark in view no matter what it's style is
            m_MainOIX.GotoAnnotation(2 /* previous */,
                                     1,
                                     1 << 23);
        }

        private void OnPrevStyle1(object sender, System.EventArgs e)
        {
            // get the Prev mark in view only if it is style 1
            m_MainOIX.GotoAnnotation(2,
                                     1,
                                     3 << 23);
        }

        private void OnPrevStyle2(object sender, System.EventArgs e)
        {
            // get the Prev mark in view only if it is style 2
            m_MainOIX.GotoAnnotation(2,
                                     1,
                                     5 << 23);
        }

        private void OnPrevStyle3(object sender, System.EventArgs e)
        {
            // get the Prev mark in view only if it is style 3
            m_MainOIX.GotoAnnotation(2,
                                     1,
                                     9 << 23);
        }


        private void OnLastItem(object sender, System.EventArgs e)
        {
            // get the last mark in view no matter what it's style is
            m_MainOIX.GotoAnnotation(1 /* last */,
                                     1,
                                     1 << 23);
        }

        /// <summary>
        /// If a style's mark bits change in InitializeApplication, the matching mask in each of
        /// that style's four handlers must change too, or navigation will no longer find those
        /// marks.
        /// </summary>
        private void OnLastStyle1(object sender, System.EventArgs e)
        {
            // get Last mark in view only if it is style 1
            m_MainOIX.GotoAnnotation(1,
                                     1,
                                     3 << 23);
        }

        private void OnLastStyle2(object sender, System.EventArgs e)
        {
            // get the Last mark in view only if it is style 2
            m_MainOIX.GotoAnnotation(1,
                                     1,
                                     5 << 23);
        }

        private void OnLastStyle3(object sender, System.EventArgs e)
        {
            // get the Last mark in view only if it is style 3
            m_MainOIX.GotoAnnotation(1,
                                     1,
                                     9 << 23);
        }

        #endregion

		/// <summary>
		/// Managed disposal frees the native mark table through CleanUp before the base class
		/// releases the controls; the finally block makes base.Dispose run even if CleanUp throws.
		/// </summary>
		protected override void Dispose(bool disposing)
		{
			if (disposing)
			{
				try
				{
					CleanUp();
				}
				finally
				{
					base.Dispose(true);
				}
			}
			else
			{
				base.Dispose(false);
			}
		}
	}
}
