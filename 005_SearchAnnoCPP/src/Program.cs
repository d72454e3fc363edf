/*
 * Starts the SearchAnnoCPPForm message loop on an STA thread.
 */
using System;
using System.Windows.Forms;

namespace SearchAnnoCPP
{
	static class Program
	{
		[STAThread]
		static void Main()
		{
			Application.EnableVisualStyles();
			Application.Run(new SearchAnnoCPPForm());
		}
	}
}
