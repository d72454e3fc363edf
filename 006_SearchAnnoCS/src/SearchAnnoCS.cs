/*
 * A Windows Forms window that hosts the m_MainOIX viewer control, opens a document in it and marks
 * each "the" it finds in the document's raw text with a highlight annotation. The highlights
 * rotate through three styles. The constructor registers those styles, fills nListMarks and then
 * opens the default file; each successful open runs HighlightWords. Annotation IDs combine a style
 * mask with a running counter, so the GotoAnnotation handlers can step through all highlights or
 * through only one style's. Other menu handlers pass straight through to the control for printing,
 * copying, searching and switching Unicode on or off.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;

namespace SearchAnnoCS
{
	public class SearchAnnoCS:System.Windows.Forms.Form
	{
		//annotation style masks stored in an array
		//copy anno:3 style masks made from "|", the or operator
		//these are used to process only annotations of a specified color
		const int ANNO_MASK_ANY = 0x800000;
		/// <summary>
		/// Each style mask keeps the ANNO_MASK_ANY bit and adds one bit of its own: STYLE1 =
		/// 0x800000 + 0x1000000 = 0x1800000, STYLE2 = 0x2800000, STYLE3 = 0x4800000.
		/// </summary>
		const int ANNO_MASK_STYLE1 = ANNO_MASK_ANY + 1 * 0x1000000;
		const int ANNO_MASK_STYLE2 = ANNO_MASK_ANY + 2 * 0x1000000;
		const int ANNO_MASK_STYLE3 = ANNO_MASK_ANY + 4 * 0x1000000;
		
		private System.ComponentModel.IContainer components;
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
		private System.Windows.Forms.ToolStripMenuItem GototoolStripMenuItem;
		private System.Windows.Forms.ToolStripMenuItem firstToolStripMenuItem;
		private System.Windows.Forms.ToolStripMenuItem firstitemToolStripMenuItem;
		private System.Windows.Forms.ToolStripMenuItem firstS1ToolStripMenuItem;
		private System.Windows.Forms.ToolStripMenuItem firstS2ToolStripMenuItem;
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
		internal System.Windows.Forms.ToolStripMenuItem optionsToolStripMenuItem;
		internal System.Windows.Forms.ToolStripMenuItem EnableUnicodeToolStripMenuItem;
		internal System.Windows.Forms.ToolStripMenuItem HelpToolStripMenuItem;
		internal System.Windows.Forms.ToolStripMenuItem AboutToolStripMenuItem;
		/// <summary>
		/// The viewer control that every handler drives; it holds the open file, its annotations
		/// and the search state.
		/// </summary>
		private AxOUTSIDEXLib.Axoixctrl m_MainOIX;
		/// <summary>
		/// Set once in the constructor; both the startup open and File &gt; Return to Annotate.doc
		/// view this path.
		/// </summary>
		private string strSampleFile;
		/// <summary>
		/// Index i holds the mask for highlight style i + 1, matching the style numbers passed to
		/// HiliteStyle in the constructor.
		/// </summary>
		private int[] nListMarks;
		/// <summary>
		/// Starts false and is flipped by OnEnableUnicode, which pushes it to the control's
		/// SystemUnicode property.
		/// </summary>
		private bool bUseUnicode;
         
		/// <summary>
		/// Clean up any resources being used.
		/// </summary>
		protected override void Dispose(bool disposing)
		{
			if(disposing && (components != null))
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}
		private void InitializeComponent()
		{
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(SearchAnnoCS));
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
			this.optionsToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.EnableUnicodeToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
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
            this.optionsToolStripMenuItem,
            this.HelpToolStripMenuItem});
			this.m_MainMenu.Location = new System.Drawing.Point(0, 0);
			this.m_MainMenu.Name = "m_MainMenu";
			this.m_MainMenu.Size = new System.Drawing.Size(792, 24);
			this.m_MainMenu.TabIndex = 1;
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
			this.CopyToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			this.CopyToolStripMenuItem.Text = "&Copy";
			this.CopyToolStripMenuItem.Click += new System.EventHandler(this.OnEditCopy);
			// 
			// FindToolStripMenuItem
			// 
			this.FindToolStripMenuItem.Name = "FindToolStripMenuItem";
			this.FindToolStripMenuItem.ShortcutKeys = ((System.Windows.Forms.Keys)((System.Windows.Forms.Keys.Control | System.Windows.Forms.Keys.F)));
			this.FindToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			this.FindToolStripMenuItem.Text = "&Find";
			this.FindToolStripMenuItem.Click += new System.EventHandler(this.OnEditFind);
			// 
			// FindTheToolStripMenuItem
			// 
			this.FindTheToolStripMenuItem.Name = "FindTheToolStripMenuItem";
			this.FindTheToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			this.FindTheToolStripMenuItem.Text = "Find \"the\"";
			this.FindTheToolStripMenuItem.Click += new System.EventHandler(this.OnFindThe);
			// 
			// FindAgainToolStripMenuItem
			// 
			this.FindAgainToolStripMenuItem.Name = "FindAgainToolStripMenuItem";
			this.FindAgainToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3;
			this.FindAgainToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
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
			this.firstToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			this.firstToolStripMenuItem.Text = "First";
			// 
			// firstitemToolStripMenuItem
			// 
			this.firstitemToolStripMenuItem.Name = "firstitemToolStripMenuItem";
			this.firstitemToolStripMenuItem.ShortcutKeys = ((System.Windows.Forms.Keys)((System.Windows.Forms.Keys.Alt | System.Windows.Forms.Keys.D1)));
			this.firstitemToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			this.firstitemToolStripMenuItem.Text = "Item";
			this.firstitemToolStripMenuItem.Click += new System.EventHandler(this.OnFirstItem);
			// 
			// firstS1ToolStripMenuItem
			// 
			this.firstS1ToolStripMenuItem.Name = "firstS1ToolStripMenuItem";
			this.firstS1ToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			this.firstS1ToolStripMenuItem.Text = "Yellow on Blue";
			this.firstS1ToolStripMenuItem.Click += new System.EventHandler(this.OnFirstStyle1);
			// 
			// firstS2ToolStripMenuItem
			// 
			this.firstS2ToolStripMenuItem.Name = "firstS2ToolStripMenuItem";
			this.firstS2ToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			this.firstS2ToolStripMenuItem.Text = "Black on Green";
			this.firstS2ToolStripMenuItem.Click += new System.EventHandler(this.OnFirstStyle2);
			// 
			// firstS3ToolStripMenuItem
			// 
			this.firstS3ToolStripMenuItem.Name = "firstS3ToolStripMenuItem";
			this.firstS3ToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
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
			this.nextToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			this.nextToolStripMenuItem.Text = "Next";
			// 
			// NextitemtoolStripMenuItem
			// 
			this.NextitemtoolStripMenuItem.Name = "NextitemtoolStripMenuItem";
			this.NextitemtoolStripMenuItem.ShortcutKeys = ((System.Windows.Forms.Keys)((System.Windows.Forms.Keys.Alt | System.Windows.Forms.Keys.D2)));
			this.NextitemtoolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			this.NextitemtoolStripMenuItem.Text = "Item";
			this.NextitemtoolStripMenuItem.Click += new System.EventHandler(this.OnNextItem);
			// 
			// NextS1toolStripMenuItem
			// 
			this.NextS1toolStripMenuItem.Name = "NextS1toolStripMenuItem";
			this.NextS1toolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			this.NextS1toolStripMenuItem.Text = "Yellow on Blue";
			this.NextS1toolStripMenuItem.Click += new System.EventHandler(this.OnNextStyle1);
			// 
			// NextS2toolStripMenuItem
			// 
			this.NextS2toolStripMenuItem.Name = "NextS2toolStripMenuItem";
			this.NextS2toolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			this.NextS2toolStripMenuItem.Text = "Black on Green";
			this.NextS2toolStripMenuItem.Click += new System.EventHandler(this.OnNextStyle2);
			// 
			// NextS3ToolStripMenuItem
			// 
			this.NextS3ToolStripMenuItem.Name = "NextS3ToolStripMenuItem";
			this.NextS3ToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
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
			this.prevToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			this.prevToolStripMenuItem.Text = "Prev";
			// 
			// PrevItemtoolStripMenuItem
			// 
			this.PrevItemtoolStripMenuItem.Name = "PrevItemtoolStripMenuItem";
			this.PrevItemtoolStripMenuItem.ShortcutKeys = ((System.Windows.Forms.Keys)((System.Windows.Forms.Keys.Alt | System.Windows.Forms.Keys.D3)));
			this.PrevItemtoolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			this.PrevItemtoolStripMenuItem.Text = "Item";
			this.PrevItemtoolStripMenuItem.Click += new System.EventHandler(this.OnPrevItem);
			// 
			// PrevS1toolStripMenuItem
			// 
			this.PrevS1toolStripMenuItem.Name = "PrevS1toolStripMenuItem";
			this.PrevS1toolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			this.PrevS1toolStripMenuItem.Text = "Yellow on Blue";
			this.PrevS1toolStripMenuItem.Click += new System.EventHandler(this.OnPrevStyle1);
			// 
			// PrevS2toolStripMenuItem
			// 
			this.PrevS2toolStripMenuItem.Name = "PrevS2toolStripMenuItem";
			this.PrevS2toolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			this.PrevS2toolStripMenuItem.Text = "Black on Green";
			this.PrevS2toolStripMenuItem.Click += new System.EventHandler(this.OnPrevStyle2);
			// 
			// PrevS3toolStripMenuItem
			// 
			this.PrevS3toolStripMenuItem.Name = "PrevS3toolStripMenuItem";
			this.PrevS3toolStripMenuItem.Size = new System.Drawing.Size(152, 22);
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
			this.lastToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			this.lastToolStripMenuItem.Text = "Last";
			// 
			// LastItemtoolStripMenuItem
			// 
			this.LastItemtoolStripMenuItem.Name = "LastItemtoolStripMenuItem";
			this.LastItemtoolStripMenuItem.ShortcutKeys = ((System.Windows.Forms.Keys)((System.Windows.Forms.Keys.Alt | System.Windows.Forms.Keys.D4)));
			this.LastItemtoolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			this.LastItemtoolStripMenuItem.Text = "Item";
			this.LastItemtoolStripMenuItem.Click += new System.EventHandler(this.OnLastItem);
			// 
			// LastS1toolStripMenuItem
			// 
			this.LastS1toolStripMenuItem.Name = "LastS1toolStripMenuItem";
			this.LastS1toolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			this.LastS1toolStripMenuItem.Text = "Yellow on Blue";
			this.LastS1toolStripMenuItem.Click += new System.EventHandler(this.OnLastStyle1);
			// 
			// LastS2toolStripMenuItem
			// 
			this.LastS2toolStripMenuItem.Name = "LastS2toolStripMenuItem";
			this.LastS2toolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			this.LastS2toolStripMenuItem.Text = "Black on Green";
			this.LastS2toolStripMenuItem.Click += new System.EventHandler(this.OnLastStyle2);
			// 
			// LastS3toolStripMenuItem
			// 
			this.LastS3toolStripMenuItem.Name = "LastS3toolStripMenuItem";
			this.LastS3toolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			this.LastS3toolStripMenuItem.Text = "White on Gray";
			this.LastS3toolStripMenuItem.Click += new System.EventHandler(this.OnLastStyle3);
			// 
			// optionsToolStripMenuItem
			// 
			this.optionsToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.EnableUnicodeToolStripMenuItem});
			this.optionsToolStripMenuItem.Name = "optionsToolStripMenuItem";
			this.optionsToolStripMenuItem.Size = new System.Drawing.Size(56, 20);
			this.optionsToolStripMenuItem.Text = "&Options";
			// 
			// EnableUnicodeToolStripMenuItem
			// 
			this.EnableUnicodeToolStripMenuItem.Name = "EnableUnicodeToolStripMenuItem";
			this.EnableUnicodeToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			this.EnableUnicodeToolStripMenuItem.Text = "Enable Unicode";
			this.EnableUnicodeToolStripMenuItem.Click += new System.EventHandler(this.OnEnableUnicode);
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
			this.AboutToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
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
			this.m_MainOIX.TabIndex = 2;
			// 
			// SearchAnnoCS
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(792, 466);
			this.Controls.Add(this.m_MainOIX);
			this.Controls.Add(this.m_MainMenu);
			this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
			this.Name = "SearchAnnoCS";
			this.Text = "CS SearchAnno";
			this.m_MainMenu.ResumeLayout(false);
			this.m_MainMenu.PerformLayout();
			((System.ComponentModel.ISupportInitialize)(this.m_MainOIX)).EndInit();
			this.ResumeLayout(false);
			this.PerformLayout();

		}
		public SearchAnnoCS()
		{
			InitializeComponent();

			strSampleFile = OITUtilities.MiscUtils.GetAnnotateFilename();

			// intitialize the annotation style list
			nListMarks = new int[3];
			nListMarks[0] = ANNO_MASK_STYLE1;
			nListMarks[1] = ANNO_MASK_STYLE2;
			nListMarks[2] = ANNO_MASK_STYLE3;

			// Styles 1 to 3 are defined before the first file opens, because HighlightWords adds
			// annotations that refer to them by number (nCounter % 3 + 1).
			m_MainOIX.HiliteStyle(1, 3, 0xFFFF, 0xFF0000, 0);
			m_MainOIX.HiliteStyle(2, 3, 0, 0xFF00, 0);
			m_MainOIX.HiliteStyle(3, 3, 0xFFFFFF, 0x808080, 0);

			OpenAFile(true);
		}

		/// <summary>
		/// When bdefault is true the sample file is viewed by name; otherwise ViewFile gets true
		/// and an empty name. A nonzero result counts as success: the title shows the file's
		/// display name and ID, and highlighting runs.
		/// </summary>
		private void OpenAFile(bool bdefault)
		{
			int ret;

			if (bdefault)
				ret = m_MainOIX.ViewFile(false, strSampleFile);
			else
				ret = m_MainOIX.ViewFile(true, "");

			if (ret != 0) {
				this.Text = "C# SearchAnno "
						+ m_MainOIX.FileInfoDisplayName
						+ " - " + m_MainOIX.FileInfoFileIdName
							+ "(" + m_MainOIX.FileInfoFileId
							+ ")";
				HighlightWords();
			}  else {
				this.Text = "C# SearchAnno";
			}

			return;
		}

		/// <summary>
		/// Fetches the raw text one chunk at a time and turns each match's position within the
		/// chunk into a position in the whole text before setting posBegin and posEnd.
		/// </summary>
		private void HighlightWords()
		{
			int OffsetRaw = 0;
			int isRetrieved = m_MainOIX.GetRawText(OffsetRaw);
			string tmpStrRawText = m_MainOIX.RawTextString;
			int LengthRaw = m_MainOIX.RawTextLength;
			

			OUTSIDEXLib.OixPos posBegin = new OUTSIDEXLib.OixPos();
			OUTSIDEXLib.OixPos posEnd = new OUTSIDEXLib.OixPos();

			int nCounter = 0;
			do {
				int tmpi;
				int index;
				int offset2;

				// Lowercasing makes the match ignore case; the string keeps the same length, so
				// the indexes still line up with the raw text.
				tmpStrRawText = tmpStrRawText.ToLower();
				index = tmpStrRawText.IndexOf("the");
				offset2 = 0;

				while (index != -1) {
					tmpi = index + 3;
					// A match's absolute position is chunk start + characters already removed +
					// index. For a chunk at 100 holding "the cat the", the first match spans 100
					// to 103. After 3 characters are removed, the second is found at index 5 and
					// spans 108 to 111.
					m_MainOIX.SetActualCount(posBegin, OffsetRaw + offset2 + index);
					m_MainOIX.SetActualCount(posEnd, OffsetRaw + offset2 + tmpi);
					// The ID is the style mask ORed with the counter, so the mask bits tell
					// GotoAnnotation the style. For example, nCounter 4 gives 4 % 3 = 1, so the ID
					// is STYLE2 | 4 = 0x2800004 and it uses style 2.
					m_MainOIX.AddAnnotationHilite(nListMarks[nCounter%3] | nCounter,
									              (short)(nCounter%3 + 1),
									              0, 0, 
											      0, null, 
											      posBegin, posEnd );
					// Removing the text through the end of the match makes the next IndexOf start
					// after it; offset2 adds up what was removed so positions stay absolute.
					tmpStrRawText = tmpStrRawText.Remove(0, tmpi);
					index = tmpStrRawText.IndexOf("the");
					offset2 = offset2 + tmpi;
					nCounter++;
				}
				// The next chunk starts where this one ended. The loop stops when GetRawText
				// returns 0. nCounter is not reset between chunks, so the style rotation carries
				// on.
				OffsetRaw = m_MainOIX.RawTextOffset + LengthRaw;
				isRetrieved = m_MainOIX.GetRawText(OffsetRaw);
				tmpStrRawText = m_MainOIX.RawTextString;
				LengthRaw = tmpStrRawText.Length;	   
			} while (isRetrieved != 0);
		}

		private void OnFileOpen(object sender, System.EventArgs e)
		{
			OpenAFile(false);
		}

		private void OnFileReturn(object sender, System.EventArgs e)
		{
			OpenAFile(true);
		}

		private void OnFileClose(object sender, System.EventArgs e)
		{
			// Empties the viewer and resets the title, which OpenAFile had set from the file
			// details.
			m_MainOIX.Clear();
			this.Text = "C# SearchAnno";
		}

		private void OnFilePrint(object sender, System.EventArgs e)
		{
			m_MainOIX.PrintOI(1, 0, 1, 0);
		}

		private void OnAppExit(object sender, System.EventArgs e)
		{
			Close();
		}

		private void OnEditCopy(object sender, System.EventArgs e)
		{
			m_MainOIX.CopyToClip();
		}

		private void OnHelpAbout(object sender, System.EventArgs e)
		{
			OITUtilities.OITUtilAboutBox.OITUtilShowAboutBox("SearchAnnoCS", "SearchAnnoCS.NET",
				"Sample application to demonstrate searching and Annotations using C#");
		}

		private void OnEnableUnicode(object sender, System.EventArgs e)
		{
			bUseUnicode = !bUseUnicode;

			// Check the menu item if Unicode is on, and reload the current file if there is one.
			EnableUnicodeToolStripMenuItem.Checked = bUseUnicode;
			// The new setting takes effect when the current file is reloaded. That reload calls
			// ViewFile directly, so it neither changes the title nor runs HighlightWords.
			m_MainOIX.SystemUnicode = bUseUnicode ? 1 : 0;
			if (m_MainOIX.FileInfoName != "")
				m_MainOIX.ViewFile(false, m_MainOIX.FileInfoName);
		}

		private void OnEditFind(object sender, System.EventArgs e)
		{
			// This differs from OnFindThe only in the first two arguments; the other three are the
			// same.
			m_MainOIX.Search(1, "", 2, 4, 1);
		}

		private void OnFindThe(object sender, System.EventArgs e)
		{
			m_MainOIX.Search(0, "the", 2, 4, 1);
		}

		private void OnFindAgain(object sender, System.EventArgs e)
		{
			m_MainOIX.SearchNext(0);
		}


		/// <summary>
		/// The handlers below pass 0 for First, 3 for Next, 2 for Prev and 1 for Last.
		/// ANNO_MASK_ANY reaches every highlight, because each style mask contains that bit; the
		/// STYLE masks narrow the jump to one style.
		/// </summary>
		private void OnFirstItem(object sender, System.EventArgs e)
		{
			m_MainOIX.GotoAnnotation(0, 1, ANNO_MASK_ANY);
		}

		private void OnFirstStyle1(object sender, System.EventArgs e)
		{
			m_MainOIX.GotoAnnotation(0, 1, ANNO_MASK_STYLE1);
		}

		private void OnFirstStyle2(object sender, System.EventArgs e)
		{
			m_MainOIX.GotoAnnotation(0, 1, ANNO_MASK_STYLE2);
		}

		private void OnFirstStyle3(object sender, System.EventArgs e)
		{
			m_MainOIX.GotoAnnotation(0, 1, ANNO_MASK_STYLE3);
		}

		private void OnNextItem(object sender, System.EventArgs e)
		{
			m_MainOIX.GotoAnnotation(3, 1, ANNO_MASK_ANY);
		}

		private void OnNextStyle1(object sender, System.EventArgs e)
		{
			m_MainOIX.GotoAnnotation(3, 1, ANNO_MASK_STYLE1);
		}

		private void OnNextStyle2(object sender, System.EventArgs e)
		{
			m_MainOIX.GotoAnnotation(3, 1, ANNO_MASK_STYLE2);
		}

		private void OnNextStyle3(object sender, System.EventArgs e)
		{
			m_MainOIX.GotoAnnotation(3, 1, ANNO_MASK_STYLE3);
		}

		private void OnPrevItem(object sender, System.EventArgs e)
		{
			m_MainOIX.GotoAnnotation(2, 1, ANNO_MASK_ANY);
		}

		private void OnPrevStyle1(object sender, System.EventArgs e)
		{
			m_MainOIX.GotoAnnotation(2, 1, ANNO_MASK_STYLE1);
		}
		
		private void OnPrevStyle2(object sender, System.EventArgs e)
		{
			m_MainOIX.GotoAnnotation(2, 1, ANNO_MASK_STYLE2);
		}

		private void OnPrevStyle3(object sender, System.EventArgs e)
		{
			m_MainOIX.GotoAnnotation(2, 1, ANNO_MASK_STYLE3);
		}

		private void OnLastItem(object sender, System.EventArgs e)
		{
			m_MainOIX.GotoAnnotation(1, 1, ANNO_MASK_ANY);
		}

		private void OnLastStyle1(object sender, System.EventArgs e)
		{
			m_MainOIX.GotoAnnotation(1, 1, ANNO_MASK_STYLE1);
		}

		private void OnLastStyle2(object sender, System.EventArgs e)
		{
			m_MainOIX.GotoAnnotation(1, 1, ANNO_MASK_STYLE2);
		}

		private void OnLastStyle3(object sender, System.EventArgs e)
		{
			m_MainOIX.GotoAnnotation(1, 1, ANNO_MASK_STYLE3);
		}
	}
}
