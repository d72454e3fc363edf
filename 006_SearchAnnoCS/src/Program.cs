/*
 * Starts the SearchAnnoCS form's message loop on an STA thread.
 */
using System;
using System.Windows.Forms;

namespace SearchAnnoCS
{
	static class Program
	{
		[STAThread]
		static void Main()
		{
			Application.EnableVisualStyles();
			Application.Run(new SearchAnnoCS());
		}
	}
}
