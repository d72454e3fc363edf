using System.IO;

namespace OITUtilities
{
	/// <summary>
	/// Serves one file to the viewer's redirected I/O events. Results are the IOERR codes of OutsideX.
	/// </summary>
	public class OITUtilRedirectedIO
	{
		private const int IOERR_OK = 0;
		private const int IOERR_UNKNOWN = -1;
		private const int IOERR_BADINFOID = -7;
		private const int IOGETINFO_FILENAME = 3;
		private const int IOGETINFO_PATHNAME = 6;

		private readonly string strPath;
		private FileStream stream;

		public OITUtilRedirectedIO(string path)
		{
			strPath = path;
		}

		public int Open()
		{
			stream = new FileStream(strPath, FileMode.Open, FileAccess.Read, FileShare.Read);
			return IOERR_OK;
		}

		/// <summary>
		/// Hands back up to size bytes as a byte array and their count; the count is 0 at the end.
		/// </summary>
		public int Read(int size, ref object data, ref int count)
		{
			byte[] buffer = new byte[size];
			count = stream.Read(buffer, 0, size);
			if (count < size)
				System.Array.Resize(ref buffer, count);
			data = buffer;
			return IOERR_OK;
		}

		/// <summary>
		/// from is 0 top, 1 current, 2 bottom (IOSEEK_TOP, IOSEEK_CURRENT, IOSEEK_BOTTOM).
		/// </summary>
		public int Seek(int offset, int from)
		{
			if (from < 0 || from > 2)
				return IOERR_UNKNOWN;
			long target = offset + (from == 1 ? stream.Position : from == 2 ? stream.Length : 0);
			if (target < 0)
				return IOERR_UNKNOWN;
			stream.Position = target;
			return IOERR_OK;
		}

		public int Tell()
		{
			return (int)stream.Position;
		}

		public int GetInfo(int infoId, ref object info)
		{
			if (infoId == IOGETINFO_FILENAME)
				info = Path.GetFileName(strPath);
			else if (infoId == IOGETINFO_PATHNAME)
				info = Path.GetFullPath(strPath);
			else
				return IOERR_BADINFOID;
			return IOERR_OK;
		}

		public int Close()
		{
			stream.Close();
			return IOERR_OK;
		}
	}
}
