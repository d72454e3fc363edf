using System;
using System.IO;

namespace OITUtilities
{
	public class MiscUtils
	{
		/// <summary>
		/// The sample document Annotate.doc is copied beside each program.
		/// </summary>
		public static string GetAnnotateFilename()
		{
			return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Annotate.doc");
		}
	}
}
