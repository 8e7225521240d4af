using System;
using System.IO;

namespace DB_RMT59
{
	internal partial class arhRMT59
	{
		/// <summary>
		/// Reads the 6-byte stamp at k (year-2000, month, day, hour, minute, second) into DT.
		/// Returns false when it can't be read or is not a date.
		/// </summary>
		private bool GetDT(FileStream readStream, long k, out DateTime DT)
		{
			return GetDT(readStream, k, 6, out DT, out byte b);
		}

		/// <summary>
		/// Reads the record of L_rec bytes at k: its stamp into DT and its last byte (the error
		/// code of a pen record, the state of a 7-byte record) into b.
		/// </summary>
		private bool GetDT(FileStream readStream, long k, long L_rec, out DateTime DT, out byte b)
		{
			lock (this)
			{
				DT = new DateTime();
				b = 0;
				try
				{
					readStream.Seek(k, SeekOrigin.Begin);
					byte[] rec = new byte[L_rec];
					readStream.Read(rec, 0, rec.Length);
					DT = new DateTime(2000 + rec[0], rec[1], rec[2], rec[3], rec[4], rec[5]);
					b = rec[L_rec - 1];
					return true;
				}
				catch (Exception)
				{
					return false;
				}
			}
		}

		/// <summary>
		/// As the four-argument CheckDT, and also gives back the stamp read at k in toCheckDT.
		/// </summary>
		private bool CheckDT(FileStream readStream, long k, DateTime DT, out DateTime toCheckDT, out byte r)
		{
			r = 0;
			return GetDT(readStream, k, out toCheckDT) && CheckDT(readStream, k, DT, out r);
		}
	}
}
