/*
 * Tests that drive the SearchAnnoCS form through its menu items, addressed by field name via the
 * statically imported FormDriver helpers, and compare the positions the viewer selects with the
 * list returned by Matches. Each test builds a fresh form inside a using block, so every test
 * starts from the freshly opened document and the form is disposed afterwards.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Threading;
using System.Windows.Forms;
using OITUtilities;
using Xunit;
using static CSharpTests.FormDriver;

namespace CSharpTests
{
	public class SearchAnnoCSTests
	{
		[Fact]
		public void StartHighlightsEachTheInThreeRotatingStyles()
		{
			using (Form form = new SearchAnnoCS.SearchAnnoCS())
			{
				List<int> expected = Matches();
				// The title shows that building the form already opened the annotate document, so
				// the walks below run over that file.
				Assert.Equal("C# SearchAnno Annotate.doc - Text(1170)", form.Text);
				Assert.Equal(expected, Walk(form, "firstitemToolStripMenuItem", "NextitemtoolStripMenuItem"));
				Assert.Equal(Every(expected, 1), Walk(form, "firstS1ToolStripMenuItem", "NextS1toolStripMenuItem"));
				Assert.Equal(Every(expected, 2), Walk(form, "firstS2ToolStripMenuItem", "NextS2toolStripMenuItem"));
				Assert.Equal(Every(expected, 3), Walk(form, "firstS3ToolStripMenuItem", "NextS3ToolStripMenuItem"));
			}
		}

		[Fact]
		public void GotoAnnoGoesBackFromTheLastByAnyStyleAndByOne()
		{
			using (Form form = new SearchAnnoCS.SearchAnnoCS())
			{
				List<int> expected = Matches();
				List<int> backwards = Walk(form, "LastItemtoolStripMenuItem", "PrevItemtoolStripMenuItem");
				// Walking from the last match with Prev yields positions in descending order, so
				// the list is reversed before being compared with the ascending list.
				backwards.Reverse();
				Assert.Equal(expected, backwards);
				List<int> style2 = Walk(form, "LastS2toolStripMenuItem", "PrevS2toolStripMenuItem");
				style2.Reverse();
				Assert.Equal(Every(expected, 2), style2);
				Click(form, "LastS1toolStripMenuItem");
				int lastStyle1 = Selection(form)[0];
				Assert.Equal(Every(expected, 1).Last(), lastStyle1);
				// Prev by style 3 starts from the current selection, the last style-1 highlight,
				// so it should land on the greatest style-3 position before it.
				Click(form, "PrevS3toolStripMenuItem");
				Assert.Equal(Every(expected, 3).Last(at => at < lastStyle1), Selection(form)[0]);
			}
		}

		[Fact]
		public void FindTheAndFindAgainSelectTheNextMatches()
		{
			using (Form form = new SearchAnnoCS.SearchAnnoCS())
			{
				List<int> expected = Matches();
				Click(form, "FindTheToolStripMenuItem");
				// The second value, 3, is the selection length, which is the length of the
				// three-letter search word.
				Assert.Equal(new[] { expected[0], 3 }, Selection(form));
				Click(form, "FindAgainToolStripMenuItem");
				Assert.Equal(new[] { expected[1], 3 }, Selection(form));
				// Find The continues from the current selection rather than restarting, so it
				// reaches the third match.
				Click(form, "FindTheToolStripMenuItem");
				Assert.Equal(new[] { expected[2], 3 }, Selection(form));
			}
		}

		[Fact]
		public void CloseEmptiesTheViewAndReturnReopensAnnotateDoc()
		{
			using (Form form = new SearchAnnoCS.SearchAnnoCS())
			{
				Click(form, "closeToolStripMenuItem1");
				// After closing, the title drops the file name and there are no highlights left to
				// walk.
				Assert.Equal("C# SearchAnno", form.Text);
				Assert.Equal("", Viewer(form).FileInfoName);
				Assert.Empty(Walk(form, "firstitemToolStripMenuItem", "NextitemtoolStripMenuItem"));
				Click(form, "returnToolStripMenuItem1");
				Assert.Equal("C# SearchAnno Annotate.doc - Text(1170)", form.Text);
				Assert.Equal(Matches(), Walk(form, "firstitemToolStripMenuItem", "NextitemtoolStripMenuItem"));
			}
		}

		[Fact]
		public void EnableUnicodeReloadsTheFile()
		{
			using (Form form = new SearchAnnoCS.SearchAnnoCS())
			{
				Click(form, "EnableUnicodeToolStripMenuItem");
				Assert.True(Field<ToolStripMenuItem>(form, "EnableUnicodeToolStripMenuItem").Checked);
				// The checked menu item reaches the viewer as 1, and unchecking sets it back to 0.
				Assert.Equal(1, Viewer(form).SystemUnicode);
				Assert.Equal(MiscUtils.GetAnnotateFilename(), Viewer(form).FileInfoName);
				// The reload views the file anew, without the highlights of the first open.
				Assert.Empty(Walk(form, "firstitemToolStripMenuItem", "NextitemtoolStripMenuItem"));
				Click(form, "EnableUnicodeToolStripMenuItem");
				Assert.Equal(0, Viewer(form).SystemUnicode);
			}
		}
	
		[Fact]
		public void PrintReachesThePrinter()
		{
			// The default printer is CUPS's PDF printer (setup.sh), which writes each job into ~/PDF.
			string folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "PDF");
			// Counting the existing files first lets the test expect exactly one new file; a
			// missing folder counts as zero.
			int before = Directory.Exists(folder) ? Directory.GetFiles(folder).Length : 0;
			using (Form form = new SearchAnnoCS.SearchAnnoCS())
			{
				WithDialog(() => Click(form, "PrintToolStripMenuItem"), "OK");
			}
			// The job file may appear after the form is gone, so the test polls up to 60 times at
			// 500 ms, about 30 seconds, before asserting.
			for (int wait = 0; wait < 60 && (!Directory.Exists(folder) || Directory.GetFiles(folder).Length == before); wait++)
				Thread.Sleep(500);
			Assert.Equal(before + 1, Directory.GetFiles(folder).Length);
		}
	}
}
