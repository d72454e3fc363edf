using System.Runtime.InteropServices;

namespace SearchAnnoCPP
{
	/// <summary>
	/// Native memory for the form's style marks, as C++'s new and delete hand it out.
	/// </summary>
	internal static unsafe class Module1
	{
		internal static void* @new(uint size)
		{
			return Marshal.AllocHGlobal((int)size).ToPointer();
		}

		internal static void delete(void* block)
		{
			Marshal.FreeHGlobal((System.IntPtr)block);
		}
	}
}
