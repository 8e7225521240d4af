using System;
using System.IO;

namespace DB_RMT69
{
	internal partial class arhRMT69
	{
		/// <summary>
		/// Reads the 6-byte stamp at k (hour, minute, second, year-2000, month, day) into DT.
		/// Returns false when it can't be read or is not a date.
		/// </summary>
		private bool GetDT(FileStream readStream, long k, out DateTime DT)
		{
			lock (this)
			{
				DT = new DateTime();
				try
				{
					readStream.Seek(k, SeekOrigin.Begin);
					byte[] arDT = new byte[6];
					readStream.Read(arDT, 0, arDT.Length);
					DT = new DateTime(2000 + arDT[3], arDT[4], arDT[5], arDT[0], arDT[1], arDT[2]);
					return true;
				}
				catch (Exception)
				{
					return false;
				}
			}
		}
	}
}
