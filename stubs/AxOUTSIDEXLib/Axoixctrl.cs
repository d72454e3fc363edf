// Stand-in for the Windows Forms wrapper of the COM document viewer control. Neither COM nor the
// viewer's renderer exists here: this control paints the open document's text read-only, with its
// highlights and selection, and does the work of the members the viewer programs call.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Printing;
using System.IO;
using System.Text;
using System.Windows.Forms;
using OUTSIDEXLib;

namespace AxOUTSIDEXLib
{
	public class Axoixctrl : Control, ISupportInitialize
	{
		private const int RAWTEXT_BLOCK = 512;
		private const int IOTYPE_REDIRECT = 13;
		private const int IOGETINFO_FILENAME = 3;
		private const int IOGETINFO_PATHNAME = 6;
		private const short FI_RTF = 1028;
		private const short FI_HTML = 1101;
		private const short FI_TEXT = 1170;

		private class Annotation
		{
			public int Id;
			public short Style;
			public int Start;
			public int End;
		}

		private readonly VScrollBar scroll = new VScrollBar();
		private readonly List<int> lineStarts = new List<int>();
		private int nSelStart;
		private int nSelLength;
		private int nCharWidth = 1;
		private string strText = "";
		private readonly Dictionary<int, Color[]> styles = new Dictionary<int, Color[]>();
		private readonly List<Annotation> annotations = new List<Annotation>();
		private string strLastSearch;
		private short nLastSearchType;
		private short nLastDirection;

		public event _Doixctrl_OpenEventHandler Open;
		public event _Doixctrl_GetInfoEventHandler GetInfo;
		public event _Doixctrl_SeekEventHandler Seek;
		public event _Doixctrl_TellEventHandler Tell;
		public event _Doixctrl_ReadEventHandler Read;
		public event _Doixctrl_CloseEventHandler Close;

		public Axoixctrl()
		{
			SetStyle(ControlStyles.AllPaintingInWmPaint | ControlStyles.OptimizedDoubleBuffer | ControlStyles.UserPaint | ControlStyles.ResizeRedraw, true);
			BackColor = Color.White;
			Font = new Font(FontFamily.GenericMonospace, 9f);
			scroll.Dock = DockStyle.Right;
			scroll.ValueChanged += delegate { Invalidate(); };
			Controls.Add(scroll);
			Clear();
		}

		/// <summary>
		/// In this stub OcxState is only stored and never read, whereas an AxHost-based wrapper
		/// applies the saved control state it holds.
		/// </summary>
		public AxHost.State OcxState { get; set; }
		public int FIFlags { get; set; }
		public int SystemUnicode { get; set; }
		public string FileInfoName { get; private set; }
		public string FileInfoDisplayName { get; private set; }
		public short FileInfoFileId { get; private set; }
		public string FileInfoFileIdName { get; private set; }
		public string RawTextString { get; private set; }
		public int RawTextOffset { get; private set; }
		public int RawTextLength { get; private set; }

		public void BeginInit()
		{
		}

		public void EndInit()
		{
		}

		/// <summary>
		/// Nonzero on success; 0 on failure or a cancelled dialog. With iSpecType 13 the bytes come
		/// from the Open, GetInfo, Seek, Tell, Read and Close events, with Redirect as their varData.
		/// </summary>
		public int ViewFile(object bDialog, object FileSpec = null, object iSpecType = null, object iViewAs = null, object bUseDisplayName = null, object szDisplayName = null, object bDeleteOnClose = null, object Redirect = null)
		{
			string path;
			byte[] data;
			if (Convert.ToBoolean(bDialog))
			{
				using (OpenFileDialog dialog = new OpenFileDialog())
				{
					if (dialog.ShowDialog() != DialogResult.OK)
						return 0;
					path = dialog.FileName;
				}
			}
			else if (iSpecType != null && Convert.ToInt32(iSpecType) == IOTYPE_REDIRECT)
			{
				return ViewRedirected(Redirect);
			}
			else
			{
				path = Convert.ToString(FileSpec);
			}
			try
			{
				data = File.ReadAllBytes(path);
			}
			catch (Exception)
			{
				return 0;
			}
			ShowDocument(Path.GetFullPath(path), Path.GetFileName(path), data);
			return 1;
		}

		private int ViewRedirected(object varData)
		{
			_Doixctrl_OpenEvent open = new _Doixctrl_OpenEvent(varData);
			if (Open != null)
				Open(this, open);
			if (open.pResult != 0)
				return 0;
			object name = AskInfo(varData, IOGETINFO_FILENAME);
			object path = AskInfo(varData, IOGETINFO_PATHNAME);
			_Doixctrl_TellEvent tell = new _Doixctrl_TellEvent(varData);
			if (Seek != null)
				Seek(this, new _Doixctrl_SeekEvent(varData, 2, 0));
			if (Tell != null)
				Tell(this, tell);
			if (Seek != null)
				Seek(this, new _Doixctrl_SeekEvent(varData, 0, 0));
			MemoryStream bytes = new MemoryStream(Math.Max(tell.pOffset, 0));
			while (Read != null)
			{
				_Doixctrl_ReadEvent read = new _Doixctrl_ReadEvent(varData, RAWTEXT_BLOCK);
				Read(this, read);
				if (read.pResult != 0 || read.pCount == 0)
					break;
				bytes.Write((byte[])read.pData, 0, read.pCount);
			}
			if (Close != null)
				Close(this, new _Doixctrl_CloseEvent(varData));
			ShowDocument(Convert.ToString(path), Convert.ToString(name), bytes.ToArray());
			return 1;
		}

		private object AskInfo(object varData, int infoId)
		{
			_Doixctrl_GetInfoEvent info = new _Doixctrl_GetInfoEvent(varData, infoId);
			if (GetInfo != null)
				GetInfo(this, info);
			return info.pResult == 0 ? info.pInfo : null;
		}

		private void ShowDocument(string path, string name, byte[] data)
		{
			string text = Decode(data).Replace("\r\n", "\n");
			Clear();
			strText = text;
			WrapText();
			FileInfoName = path;
			FileInfoDisplayName = name;
			FileInfoFileId = Identify(text);
			FileInfoFileIdName = FileInfoFileId == FI_HTML ? "HTML" : FileInfoFileId == FI_RTF ? "RTF" : "Text";
		}

		/// <summary>
		/// SystemUnicode reads UTF-8, or UTF-16 by its byte order mark; otherwise the ANSI code page.
		/// </summary>
		private string Decode(byte[] data)
		{
			if (SystemUnicode == 0)
				return Encoding.Default.GetString(data);
			if (data.Length >= 2 && data[0] == 0xFF && data[1] == 0xFE)
				return Encoding.Unicode.GetString(data, 2, data.Length - 2);
			if (data.Length >= 2 && data[0] == 0xFE && data[1] == 0xFF)
				return Encoding.BigEndianUnicode.GetString(data, 2, data.Length - 2);
			return new UTF8Encoding(false).GetString(data).TrimStart('\uFEFF');
		}

		/// <summary>
		/// Plain text by default; the 'Extended FI' option (FIFlags) tells HTML and RTF apart.
		/// </summary>
		private short Identify(string text)
		{
			if (FIFlags != 0)
			{
				string head = text.TrimStart().ToLowerInvariant();
				if (head.StartsWith("{\\rtf"))
					return FI_RTF;
				if (head.StartsWith("<!doctype html") || head.Contains("<html"))
					return FI_HTML;
			}
			return FI_TEXT;
		}

		/// <summary>
		/// Hands out the fixed-size block of text at lTextOffset; nonzero while text is left there.
		/// </summary>
		public int GetRawText(int lTextOffset)
		{
			int length = lTextOffset < 0 ? 0 : Math.Max(0, Math.Min(RAWTEXT_BLOCK, strText.Length - lTextOffset));
			RawTextOffset = lTextOffset;
			RawTextString = length == 0 ? "" : strText.Substring(lTextOffset, length);
			RawTextLength = length;
			return length == 0 ? 0 : 1;
		}

		public void SetActualCount(object Position, int Count)
		{
			((IOixPos)Position).Data1 = Count;
		}

		/// <summary>
		/// Colours are 0x00BBGGRR.
		/// </summary>
		public int HiliteStyle(short iStyleid, int lOptions, uint dwForeColor, uint dwBackColor, short iCharAttr)
		{
			styles[iStyleid] = new Color[] { ToColor(dwForeColor), ToColor(dwBackColor) };
			return 0;
		}

		private static Color ToColor(uint bgr)
		{
			return Color.FromArgb((int)(bgr & 0xFF), (int)((bgr >> 8) & 0xFF), (int)((bgr >> 16) & 0xFF));
		}

		public void AddAnnotationHilite(int lId, short iStyle, short iEvent, short iBackground, short iForeground, object varData, object StartPos, object EndPos)
		{
			Annotation annotation = new Annotation();
			annotation.Id = lId;
			annotation.Style = iStyle;
			annotation.Start = ((IOixPos)StartPos).Data1;
			annotation.End = ((IOixPos)EndPos).Data1;
			int index = annotations.FindLastIndex(a => a.Start <= annotation.Start) + 1;
			annotations.Insert(index, annotation);
			Invalidate();
		}

		/// <summary>
		/// iFindType 0 first, 1 last, 2 previous, 3 next; iMask 1 matches ids whose bits hold all of
		/// lFindId's. Selects the match and returns nonzero when there is one.
		/// </summary>
		public int GotoAnnotation(short iFindType, short iMask, int lFindId)
		{
			List<Annotation> matches = annotations.FindAll(a => iMask == 1 ? (a.Id & lFindId) == lFindId : a.Id == lFindId);
			int current = nSelStart;
			Annotation found = null;
			if (iFindType == 0 && matches.Count > 0)
				found = matches[0];
			else if (iFindType == 1 && matches.Count > 0)
				found = matches[matches.Count - 1];
			else if (iFindType == 2)
				found = matches.FindLast(a => a.Start < current);
			else if (iFindType == 3)
				found = matches.Find(a => a.Start > current);
			if (found == null)
				return 0;
			Select(found.Start, found.End - found.Start);
			return 1;
		}

		/// <summary>
		/// iSearchType 1 match case, 2 any case; iSearchFrom 1 top, 2 bottom, 4 current position;
		/// iSearchDirection 1 forward, 2 back.
		/// </summary>
		public short Search(int bDialog, string szSearchText, short iSearchType, short iSearchFrom, short iSearchDirection)
		{
			if (bDialog != 0)
			{
				szSearchText = AskSearchText(szSearchText);
				if (string.IsNullOrEmpty(szSearchText))
					return 0;
			}
			strLastSearch = szSearchText;
			nLastSearchType = iSearchType;
			nLastDirection = iSearchDirection;
			if (iSearchFrom == 1)
				return Find(0);
			if (iSearchFrom == 2)
				return Find(strText.Length);
			return SearchNext(0);
		}

		/// <summary>
		/// Repeats the last search from the current position; 0 keeps its direction.
		/// </summary>
		public short SearchNext(short iSearchDirection)
		{
			if (strLastSearch == null)
				return 0;
			if (iSearchDirection != 0)
				nLastDirection = iSearchDirection;
			return Find(nLastDirection == 2 ? nSelStart : nSelStart + nSelLength);
		}

		private short Find(int from)
		{
			StringComparison comparison = nLastSearchType == 1 ? StringComparison.Ordinal : StringComparison.OrdinalIgnoreCase;
			int found;
			if (nLastDirection == 2)
				found = from == 0 ? -1 : strText.LastIndexOf(strLastSearch, Math.Min(from + strLastSearch.Length - 2, strText.Length - 1), comparison);
			else
				found = strText.IndexOf(strLastSearch, from, comparison);
			if (found < 0)
				return 0;
			Select(found, strLastSearch.Length);
			return 1;
		}

		private static string AskSearchText(string text)
		{
			using (Form dialog = new Form())
			{
				TextBox box = new TextBox();
				Button ok = new Button();
				Button cancel = new Button();
				dialog.Text = "Search";
				dialog.FormBorderStyle = FormBorderStyle.FixedDialog;
				dialog.ClientSize = new Size(300, 70);
				box.Text = text;
				box.SetBounds(10, 10, 280, 20);
				ok.Text = "OK";
				ok.DialogResult = DialogResult.OK;
				ok.SetBounds(134, 40, 75, 23);
				cancel.Text = "Cancel";
				cancel.DialogResult = DialogResult.Cancel;
				cancel.SetBounds(215, 40, 75, 23);
				dialog.Controls.AddRange(new Control[] { box, ok, cancel });
				dialog.AcceptButton = ok;
				dialog.CancelButton = cancel;
				return dialog.ShowDialog() == DialogResult.OK ? box.Text : null;
			}
		}

		/// <summary>
		/// Copies the selection, or the whole text when nothing is selected.
		/// </summary>
		public void CopyToClip()
		{
			string text = nSelLength > 0 ? strText.Substring(nSelStart, nSelLength) : strText;
			if (text.Length > 0)
				Clipboard.SetText(text);
		}

		public void Clear()
		{
			strText = "";
			annotations.Clear();
			WrapText();
			FileInfoName = "";
			FileInfoDisplayName = "";
			FileInfoFileId = 0;
			FileInfoFileIdName = "";
			RawTextString = "";
			RawTextOffset = 0;
			RawTextLength = 0;
		}

		/// <summary>
		/// Prints the text to the default printer, after the print dialog when bDoSetupDialog is nonzero.
		/// </summary>
		public void PrintOI(int bDoSetupDialog, int dwFlags, int bDoAbortDialog, int bStartDocAlreadyDone)
		{
			using (PrintDocument document = new PrintDocument())
			{
				document.DocumentName = FileInfoDisplayName;
				if (bDoSetupDialog != 0)
				{
					using (PrintDialog dialog = new PrintDialog())
					{
						dialog.Document = document;
						if (dialog.ShowDialog() != DialogResult.OK)
							return;
					}
				}
				int printed = 0;
				document.PrintPage += delegate(object sender, PrintPageEventArgs e)
				{
					int chars, lines;
					// The margins are in hundredths of an inch; Mono's printer page is measured in points.
					if (Type.GetType("Mono.Runtime") != null)
						e.Graphics.ScaleTransform(0.72f, 0.72f);
					string rest = strText.Substring(printed);
					e.Graphics.MeasureString(rest, Font, e.MarginBounds.Size, StringFormat.GenericTypographic, out chars, out lines);
					e.Graphics.DrawString(rest.Substring(0, chars), Font, Brushes.Black, e.MarginBounds, StringFormat.GenericTypographic);
					printed += chars;
					e.HasMorePages = chars > 0 && printed < strText.Length;
				};
				document.Print();
			}
		}

		/// <summary>
		/// Selects a range and scrolls its first line into view.
		/// </summary>
		private void Select(int start, int length)
		{
			nSelStart = start;
			nSelLength = length;
			int line = lineStarts.BinarySearch(start);
			line = line < 0 ? ~line - 1 : line;
			if (line < scroll.Value || line >= scroll.Value + scroll.LargeChange)
				scroll.Value = Math.Max(0, Math.Min(line, scroll.Maximum - scroll.LargeChange + 1));
			Invalidate();
		}

		/// <summary>
		/// Breaks the text into lines that fit the width, at spaces where it can.
		/// </summary>
		private void WrapText()
		{
			nCharWidth = Math.Max(1, TextRenderer.MeasureText("MMMMMMMMMM", Font, Size.Empty, TextFormatFlags.NoPadding).Width / 10);
			int columns = Math.Max(1, (ClientSize.Width - scroll.Width) / nCharWidth);
			lineStarts.Clear();
			nSelStart = 0;
			nSelLength = 0;
			for (int pos = 0; ; )
			{
				lineStarts.Add(pos);
				int newline = strText.IndexOf('\n', pos);
				int end = newline < 0 ? strText.Length : newline;
				if (end - pos > columns)
				{
					int space = strText.LastIndexOf(' ', pos + columns, columns);
					pos = space > pos ? space + 1 : pos + columns;
				}
				else if (newline < 0)
					break;
				else
					pos = newline + 1;
			}
			scroll.LargeChange = Math.Max(1, ClientSize.Height / Font.Height);
			scroll.Maximum = lineStarts.Count - 1;
			scroll.Value = 0;
			Invalidate();
		}

		protected override void OnResize(EventArgs e)
		{
			base.OnResize(e);
			int selStart = nSelStart, selLength = nSelLength;
			WrapText();
			Select(selStart, selLength);
		}

		protected override void OnMouseWheel(MouseEventArgs e)
		{
			scroll.Value = Math.Max(0, Math.Min(scroll.Value - e.Delta / 40, Math.Max(0, scroll.Maximum - scroll.LargeChange + 1)));
		}

		private Color[] ColorsAt(int pos)
		{
			if (pos >= nSelStart && pos < nSelStart + nSelLength)
				return new Color[] { SystemColors.HighlightText, SystemColors.Highlight };
			Annotation annotation = annotations.FindLast(a => pos >= a.Start && pos < a.End);
			Color[] colors;
			if (annotation != null && styles.TryGetValue(annotation.Style, out colors))
				return colors;
			return new Color[] { ForeColor, BackColor };
		}

		/// <summary>
		/// Paints the visible lines, each in runs of one colour pair.
		/// </summary>
		protected override void OnPaint(PaintEventArgs e)
		{
			base.OnPaint(e);
			for (int line = scroll.Value; line < lineStarts.Count && line <= scroll.Value + scroll.LargeChange; line++)
			{
				int start = lineStarts[line];
				int end = line + 1 < lineStarts.Count ? lineStarts[line + 1] : strText.Length;
				int y = (line - scroll.Value) * Font.Height;
				for (int run = start; run < end; )
				{
					Color[] colors = ColorsAt(run);
					int stop = run + 1;
					while (stop < end)
					{
						Color[] next = ColorsAt(stop);
						if (next[0] != colors[0] || next[1] != colors[1])
							break;
						stop++;
					}
					Rectangle bounds = new Rectangle((run - start) * nCharWidth, y, (stop - run) * nCharWidth, Font.Height);
					if (colors[1] != BackColor)
						using (SolidBrush brush = new SolidBrush(colors[1]))
							e.Graphics.FillRectangle(brush, bounds);
					TextRenderer.DrawText(e.Graphics, strText.Substring(run, stop - run).TrimEnd('\n'), Font, bounds.Location, colors[0], TextFormatFlags.NoPadding | TextFormatFlags.NoPrefix);
					run = stop;
				}
			}
		}
	}
}
