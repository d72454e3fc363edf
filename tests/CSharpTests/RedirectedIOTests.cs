/*
 * Tests OITUtilRedirectedIO over a 20-byte temporary file that each test writes and opens anew.
 * Every call returns 0 on success and a negative value on failure, and Read and GetInfo pass their
 * results back through ref arguments.
 */
using System;
using System.IO;
using System.Text;
using OITUtilities;
using Xunit;

namespace CSharpTests
{
	public class RedirectedIOTests : IDisposable
	{
		private readonly string path = Path.Combine(Path.GetTempPath(), "redirected-" + Guid.NewGuid() + ".txt");
		private readonly OITUtilRedirectedIO io;

		public RedirectedIOTests()
		{
			File.WriteAllText(path, "0123456789abcdefghij");
			io = new OITUtilRedirectedIO(path);
			io.Open();
		}

		public void Dispose()
		{
			File.Delete(path);
		}

		[Fact]
		public void ReadsTheFileInPiecesToItsEnd()
		{
			StringBuilder text = new StringBuilder();
			object data = null;
			int count = -1;
			int reads = 0;
			while (true)
			{
				// Read returns 0 even at the end; a count of 0 marks the end. Twenty bytes in
				// pieces of 8 give 8, 8 and 4, which is three reads.
				Assert.Equal(0, io.Read(8, ref data, ref count));
				if (count == 0)
					break;
				text.Append(Encoding.ASCII.GetString((byte[])data, 0, count));
				reads++;
			}
			Assert.Equal(3, reads);
			Assert.Equal("0123456789abcdefghij", text.ToString());
			Assert.Equal(0, io.Close());
		}

		[Fact]
		public void SeeksFromEachOriginAndTells()
		{
			object data = null;
			int count = 0;
			// The origins are 0 from the start, 1 from the current position and 2 from the end: 5,
			// then 5 + 3 = 8; reading "89" moves to 10; 20 - 4 = 16; the end is 20.
			Assert.Equal(0, io.Seek(5, 0));
			Assert.Equal(5, io.Tell());
			Assert.Equal(0, io.Seek(3, 1));
			Assert.Equal(8, io.Tell());
			io.Read(2, ref data, ref count);
			Assert.Equal("89", Encoding.ASCII.GetString((byte[])data));
			Assert.Equal(0, io.Seek(-4, 2));
			Assert.Equal(16, io.Tell());
			Assert.Equal(0, io.Seek(0, 2));
			Assert.Equal(20, io.Tell());
			// A position before the start and an origin of 3 both fail.
			Assert.True(io.Seek(-1, 0) < 0);
			Assert.True(io.Seek(0, 3) < 0);
		}

		[Fact]
		public void AnswersEachInfoIdAndRefusesAnUnknownOne()
		{
			object info = null;
			Assert.Equal(0, io.GetInfo(3, ref info));
			Assert.Equal(Path.GetFileName(path), info);
			Assert.Equal(0, io.GetInfo(6, ref info));
			Assert.Equal(Path.GetFullPath(path), info);
			// Id 4 is refused with -7.
			Assert.Equal(-7, io.GetInfo(4, ref info));
		}
	}
}
