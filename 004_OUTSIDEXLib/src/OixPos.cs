using System.Runtime.InteropServices;

namespace OUTSIDEXLib
{
	/// <summary>
	/// The position object the programs create with new OixPos(); it is made as an OixPosClass.
	/// </summary>
	[ComImport]
	[Guid("65CB3A94-5A16-4DC7-B363-7B8DFCA24237")]
	[CoClass(typeof(OixPosClass))]
	public interface OixPos : IOixPos
	{
	}

	/// <summary>
	/// There is no COM here, so the position is a plain managed object holding IOixPos's four values.
	/// </summary>
	public class OixPosClass : OixPos
	{
		public int ChangeId { get; set; }
		public int ExtraId { get; set; }
		public int Data1 { get; set; }
		public int Data2 { get; set; }
	}
}
