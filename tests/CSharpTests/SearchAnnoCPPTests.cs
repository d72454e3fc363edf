/*
 * Tests that drive SearchAnnoCPPForm only through its menu items and read the viewer's selection
 * with FormDriver. Matches finds every "the" in Annotate.doc, and Walk starts at the first or last
 * annotation and keeps stepping while a 3-character selection lands somewhere new. Every keeps
 * each third match, so the expected annotations cycle through styles 1, 2 and 3 in text order.
 * Each test builds its own form, which the using block disposes.
 */
using System.Collections.Generic;
using System.Windows.Forms;
using Xunit;
using static CSharpTests.FormDriver;

namespace CSharpTests
{
	public class SearchAnnoCPPTests
	{
		/// <summary>
		/// For each style, the menu items for first, next, last and previous; their capitalization
		/// differs from style to style and must match exactly.
		/// </summary>
		private static readonly string[][] Styles =
		{
			new[] { "firstS1ToolStripMenuItem", "NextS1toolStripMenuItem", "LastS1toolStripMenuItem", "PrevS1toolStripMenuItem" },
			new[] { "firstS2ToolStripMenuItem", "NextS2toolStripMenuItem", "LastS2toolStripMenuItem", "PrevS2toolStripMenuItem" },
			new[] { "firstS3ToolStripMenuItem", "NextS3ToolStripMenuItem", "LastS3toolStripMenuItem", "PrevS3toolStripMenuItem" },
		};

		[Fact]
		public void StartHighlightsEachTheWithTheMarkOfItsStyle()
		{
			using (Form form = new SearchAnnoCPP.SearchAnnoCPPForm())
			{
				List<int> expected = Matches();
				Assert.Equal("CPP SearchAnno Annotate.doc - Text(1170)", form.Text);
				// Walking by any style visits every match in text order.
				Assert.Equal(expected, Walk(form, "firstitemToolStripMenuItem", "NextitemtoolStripMenuItem"));
				// Each style's menu finds annotations by that style's mark (3, 5 or 9 << 23).
				for (int style = 1; style <= 3; style++)
					Assert.Equal(Every(expected, style), Walk(form, Styles[style - 1][0], Styles[style - 1][1]));
				// Closed, the form is disposed once more when the using block ends: the marks block is freed only once.
				form.Show();
				form.Close();
			}
		}

		[Fact]
		public void GotoAnnoBackwardsByAnyStyleAndByEachStyle()
		{
			using (Form form = new SearchAnnoCPP.SearchAnnoCPPForm())
			{
				List<int> expected = Matches();
				// Walking backwards from the last annotation and then reversing must give the
				// forward order.
				List<int> backwards = Walk(form, "LastItemtoolStripMenuItem", "PrevItemtoolStripMenuItem");
				backwards.Reverse();
				Assert.Equal(expected, backwards);
				for (int style = 1; style <= 3; style++)
				{
					backwards = Walk(form, Styles[style - 1][2], Styles[style - 1][3]);
					backwards.Reverse();
					Assert.Equal(Every(expected, style), backwards);
				}
			}
		}

		[Fact]
		public void FindTheSelectsTheNextMatch()
		{
			using (Form form = new SearchAnnoCPP.SearchAnnoCPPForm())
			{
				Click(form, "FindTheToolStripMenuItem");
				// Each click selects the next "the", with a length of 3.
				Assert.Equal(new[] { Matches()[0], 3 }, Selection(form));
				Click(form, "FindTheToolStripMenuItem");
				Assert.Equal(new[] { Matches()[1], 3 }, Selection(form));
			}
		}

		[Fact]
		public void CloseThenReturnHighlightsAgain()
		{
			using (Form form = new SearchAnnoCPP.SearchAnnoCPPForm())
			{
				Click(form, "closeToolStripMenuItem1");
				Assert.Equal("CPP SearchAnno", form.Text);
				// Once the document is closed, no annotation remains to walk.
				Assert.Empty(Walk(form, "firstitemToolStripMenuItem", "NextitemtoolStripMenuItem"));
				Click(form, "returnToolStripMenuItem1");
				Assert.Equal("CPP SearchAnno Annotate.doc - Text(1170)", form.Text);
				Assert.Equal(Matches(), Walk(form, "firstitemToolStripMenuItem", "NextitemtoolStripMenuItem"));
			}
		}
	}
}
