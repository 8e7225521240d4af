using System;
using System.Collections;
using System.IO;

namespace DB_RMT69
{
	internal partial class arhRMT69
	{
		#region CONSTANTS
		/// <summary>
		/// Six channels and six trends become twelve pens; GetBlock and Search map "Канал n" to
		/// float slot n-1 and "Тренд n" to slot n-1+6 of a record.
		/// </summary>
		private const byte ChanCount = 6;
		private const byte TrendCount = 6;
		/// <summary>
		/// Sixteen relays; relay n is read from bit (n-1) mod 8 of record byte 53 for n up to 8, or
		/// of byte 52 for n from 9 to 16.
		/// </summary>
		private const byte ReleCount = 16;
		/// <summary>
		/// Record length in bytes. Eight records take the first 488 bytes of a page, and the
		/// remaining 24 bytes end with the 3-byte page checksum that GetCS and the decoders check.
		/// </summary>
		private const byte L_rec = 61;
		private const byte L_pen = 15;
		private const byte L_set = 7;
		/// <summary>
		/// Page size. Every record offset is a page start plus slot*61, with slot 0..7, so moving
		/// from slot 7 to the next record skips 512 - 7*61 = 85 bytes.
		/// </summary>
		private const long L_page = 512;
		/// <summary>
		/// Two header pages come before the data, so the first record of any file sits at offset
		/// 1024, and GetIndex uses that offset as the lowest valid position.
		/// </summary>
		private const long L_title = 2 * L_page;
		/// <summary>
		/// Offset of the 6-byte timestamp inside a record: hour, minute, second, year minus 2000,
		/// month and day, in that byte order.
		/// </summary>
		private const byte L_tshift = 55;
		/// <summary>
		/// Offset of the two relay bytes inside a record; GetBlock for relays reads byte 52 or byte
		/// 53 from here.
		/// </summary>
		private const byte L_rshift = 52;
		/// <summary>
		/// Offset of the event byte inside a record; its bit 0 is the event state that GetBlock for
		/// events returns.
		/// </summary>
		private const byte L_eshift = 54;
		private const byte L_empty = 21;
		/// <summary>
		/// SetInfo treats a file shorter than this many pages (1536 bytes: the header plus one data
		/// page) as holding no data.
		/// </summary>
		private const byte L_KS = 3;
		#endregion

		#region GLOBAL VARIABLES
		/// <summary>
		/// File selector used everywhere as t, iW or iT: index 0 is the first name and index 1 the
		/// second, and the arrays below are indexed [file][folder].
		/// </summary>
		private string[] arFN = new string[] { "fast_dat.rmt", "slow_dat.rmt" };
		/// <summary>
		/// ar_iW[file][folder] is the byte offset of the newest record found by GetIndex(stream,
		/// out), or -1 when the file is missing or too short; a cursor never needs to read past it.
		/// </summary>
		private long[][] ar_iW;
		private long[] ar_iR;
		/// <summary>
		/// arDT1 holds the date of each file's record at offset 1024 (MaxValue when the file has no
		/// data), and arDT2 holds the date of the newest record (MinValue when it has none), so an
		/// empty file fails every date-range test.
		/// </summary>
		private DateTime[][] arDT1;
		private DateTime[][] arDT2;
		/// <summary>
		/// arDT0[folder] is the lower date cut for a folder: SetInfo sets it to the newest date of
		/// the previous folder (MinValue for the first folder) once a record range was counted,
		/// otherwise it stays MaxValue. Backward reads and point counts skip records that are not
		/// after it.
		/// </summary>
		private DateTime[] arDT0;
		/// <summary>
		/// After AddArhive this holds SelectedPath + "\DB", and GetSize() measures the folder it
		/// names.
		/// </summary>
		public string Name = "";
		/// <summary>
		/// StartTime is the earliest first date over all folders and EndTime the latest newest
		/// date; AddArhive copies both to every pen.
		/// </summary>
		private DateTime StartTime;
		private DateTime EndTime;
		/// <summary>
		/// Record count SetInfo computes after applying the arDT0 cuts; Search derives its
		/// whole-archive progress estimate from it.
		/// </summary>
		private long PointCount;
		/// <summary>
		/// Polled inside the long loops. Each method decides whether a break returns true or false,
		/// so check the method before relying on the result.
		/// </summary>
		public bool BreakFlag = false;
		public bool AbortFlag = false;
		public bool StopCopy = false;
		/// <summary>
		/// SearchSize is the number of bytes Search expects to scan and is the denominator of the
		/// CopyValue percentage; SearchCount counts the records scanned since the last fresh
		/// search.
		/// </summary>
		public long SearchSize = 0;
		private long SearchCount = 0;
		/// <summary>
		/// Folder paths. After SetInfo the array holds only folders with data, ordered by their
		/// earliest record date.
		/// </summary>
		private string[] arD;
		/// <summary>
		/// Search cursor: iDS is the folder index, iS the byte offset of the next record and iT the
		/// file index. It persists between calls so a search with Next true resumes after the last
		/// match.
		/// </summary>
		internal long iDS = -1;
		internal long iS = -1;
		internal long iT = 0;
		#endregion

		/// <summary>
		/// Opens the archive: lists and sorts the DB subfolders, builds a device with 12 pens, 16
		/// relays and one event, indexes the files through SetInfo, and gives every child the
		/// shared arrays with its cursor at folder 0. Returns null when the DB folder or its
		/// subfolders are missing, or when any step throws.
		/// </summary>
		public DBTree.Device_Variables AddArhive(string SelectedPath)
		{
			int slash = 0;
			// Name is set before any check, so it points at the DB folder even when the method
			// returns null.
			string dbPath = SelectedPath + @"\DB"; Name = dbPath;
			try
			{
				if (!Directory.Exists(dbPath)) return null;
				arD = Directory.GetDirectories(dbPath);
				if (arD.Length == 0) return null;
				// Sorting by path fixes the order SetInfo starts from, so folders with equal
				// earliest dates end up in name order.
				Array.Sort(arD);
				DBTree.Device_Variables myDevice = new DBTree.Device_Variables("111");
				string dirName = ""; string parentName = "";
				// The display name comes from the last two path segments, e.g. "C:\Data\Obj\Dev1"
				// gives "Obj - Dev1". A path with no backslash makes slash -1, Substring(0, -1)
				// throws, and the method returns null.
				slash = SelectedPath.LastIndexOf(@"\");
				if (Name.Length > slash + 1) dirName = SelectedPath.Substring(slash + 1);
				parentName = SelectedPath.Substring(0, slash);
				slash = parentName.LastIndexOf(@"\");
				if (parentName.Length > slash + 1) parentName = parentName.Substring(slash + 1);
				myDevice.Name = parentName + " - " + dirName;
				DBTree.Pen_Class myPen = null;
				// Pen names must keep the form "Канал n" and "Тренд n", because GetBlock and
				// Search parse the number after the sixth character to pick the float slot.
				for (int j = 0; j < ChanCount; j++) myPen = myDevice.AddPen("Канал " + Convert.ToString(j + 1));
				for (int j = 0; j < TrendCount; j++) myPen = myDevice.AddPen("Тренд " + Convert.ToString(j + 1));
				DBTree.Relay_Class myRelay = null;
				// Relay names must keep the form "Реле n", because GetBlock for relays parses the
				// number after the fifth character as the bit to read.
				for (int j = 0; j < ReleCount; j++) myRelay = myDevice.AddRelay("Реле " + Convert.ToString(j + 1));
				DBTree.Event_Class myEvent = null;
				myEvent = myDevice.AddEvent("Авария");
				// SetInfo replaces arD with the filtered, date-ordered list and builds the
				// per-file arrays used below. Its return value is not checked, so the children
				// receive whatever arrays it left behind.
				SetInfo();
				for (int j = 0; j < myDevice.Pen.Count; j++)
				{
					myPen = (DBTree.Pen_Class)myDevice.Pen[j];
					myPen.PointCount = PointCount;
					myPen.StartTime = StartTime;
					myPen.EndTime = EndTime;
					myPen.arD = arD;
					// Pens get file 1's first dates and file 0's last dates as their per-folder
					// span, which Search uses to locate DT_finish. They also get file 0's newest
					// offsets, whose length GetPointCount uses as the folder count.
					myPen.arDT1 = arDT1[1];
					myPen.arDT2 = arDT2[0];
					myPen.ar_iW = ar_iW[0];
					// The cursor starts at folder 0 with iR 0. SetIndex overwrites iD, iW and iR
					// with a real record position, and iDS and iS are separate from the class's
					// own Search cursor.
					myPen.iD = 0;
					myPen.iDS = 0;
					myPen.iR = 0;
					myPen.iS = 0;
				}
				for (int j = 0; j < myDevice.Relay.Count; j++)
				{
					myRelay = (DBTree.Relay_Class)myDevice.Relay[j];
					// Relays and the event share the same folder list and date arrays as the pens,
					// so a later SetInfo call that rebuilds the fields leaves them holding the old
					// arrays.
					myRelay.arD = arD;
					myRelay.arDT1 = arDT1[1];
					myRelay.arDT2 = arDT2[0];
					myRelay.ar_iW = ar_iW[0];
					myRelay.iD = 0;
					myRelay.iR = 0;
					myRelay.iS = 0;
					myRelay.iW = 0;
				}
				if (myEvent != null)
				{
					myEvent.arD = arD;
					myEvent.arDT1 = arDT1[1];
					myEvent.arDT2 = arDT2[0];
					myEvent.ar_iW = ar_iW[0];
					myEvent.iD = 0;
					myEvent.iR = 0;
					myEvent.iS = 0;
					myEvent.iW = 0;
				}
				return myDevice;
			}
			catch (Exception)
			{
				// Any exception, including a failed path split or missing arrays after SetInfo,
				// turns into null with no partial device returned.
				return null;
			}
		}

		/// <summary>
		/// Устанавливает указатель на точку в записи по индексу, указанному в записи, конкретно индекса даты и времени
		/// </summary>
		/// <param name="myPen">Запись, поле iR которой будет изменено</param>
		/// <param name="DT_index">Дата и время индекса</param>
		/// <param name="IndexType">Параметр поиска индекса: -1 - поиск ближайшего минимального, 0 - только точный, 1- поиск ближайшего максимального</param>
		public bool SetIndex(DBTree.Pen_Class myPen, DateTime DT_index, int IndexType)
		{
			// A break that is already pending returns true without moving the cursor; the break
			// check after opening the file returns false instead.
			if (BreakFlag) return BreakFlag;

			// lock(this) is re-entrant on the same thread, so the nested GetIndex call below can
			// take the same lock again.
			lock (this)
			{
				FileStream readStream = null;
				try
				{
					if (IndexType < -1 || IndexType > 1) return false;
					int j = -1, t = -1;
					int d = 0;
					// The first step picks folder j and file t from the cached date ranges alone;
					// only that one file is then opened and bisected.
					switch (IndexType)
					{
						// Nearest-below mode walks the folders in date order. A file whose range
						// contains DT_index ends the walk at once; otherwise the last file whose
						// newest date is before DT_index is remembered.
						case -1:
							{
								bool found = false;
								while (d < arD.Length && !found)
								{
									for (int i1 = 0; i1 < arFN.Length; i1++)
										if (ar_iW[i1][d] != -1)
										if (DT_index <= arDT2[i1][d] && DT_index >= arDT1[i1][d])
										{
											// This break only leaves the file loop; the found flag
											// ends the folder loop after d has been advanced.
											j = d; t = i1; found = true;
											break;
										}
										else if (DT_index > arDT2[i1][d])
										{
											// Candidate file ends before DT_index. File 1 is
											// checked after file 0 and replaces it, except that
											// the test below keeps file 0 when both end before the
											// target and file 0 ends later, e.g. file 0 ends
											// 12:00, file 1 ends 11:00 and the target is 13:00
											// gives t = 0.
											j = d; t = i1;
											// Проверка на запись маленького файла
											if (i1 == 1 && ar_iW[0][d] != -1 && DT_index > arDT2[0][d] && arDT2[1][d] < arDT2[0][d]) t = 0;
										}
									d++;
								}
								break;
							}
						// Exact mode takes the first file, in folder date order with file 0 first,
						// whose range contains DT_index.
						case 0:
							{
								while (d < arD.Length && (j == -1 || t == -1))
								{
									for (int i1 = 0; i1 < arFN.Length; i1++)
										if (ar_iW[i1][d] != -1 && DT_index >= arDT1[i1][d] && DT_index <= arDT2[i1][d])
										{
											j = d; t = i1;
											break;
										}
									d++;
								}
								break;
							}
						// Nearest-above mode takes the first file whose newest date is at or after
						// DT_index, in folder date order with file 0 first.
						case 1:
							{
								while (d < arD.Length && (j == -1 || t == -1))
								{
									for (int i1 = 0; i1 < arFN.Length; i1++)
										if (ar_iW[i1][d] != -1 && DT_index <= arDT2[i1][d])
										{
											// Switches to file 1 when file 1 starts before file 0
											// and DT_index lies before file 0's first record,
											// because file 1 then holds the earlier records that
											// come next.
											j = d; t = i1;
											// Проверка на запись маленького файла
											if (i1 == 0 && ar_iW[1][d] != -1 && DT_index < arDT2[1][d] && DT_index < arDT1[0][d] && arDT1[1][d] < arDT1[0][d]) t = 1;
											break;
										}
									d++;
								}
								break;
							}
					}

					// No file qualified, e.g. exact mode with a date in a gap between folders, or
					// any mode on an archive with no data.
					if (j == -1 || t == -1) return false;

					// The path is built from the pen's own folder list, which AddArhive set to the
					// same arD.
					string path = myPen.arD[j] + @"\" + arFN[t];
					if (!File.Exists(path)) return false;

					readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
					if (readStream == null) return false;
					if (BreakFlag)
					{
						readStream.Close();
						return false;
					}

					long i;
					// Passing the cached newest offset spares GetIndex a full scan. In the inexact
					// modes the offset i may come back as -1 or as the file length when the date
					// lies outside the file.
					bool b = GetIndex(readStream, DT_index, IndexType, ar_iW[t][j], out i);

					// Only on success does the pen's cursor become folder j, file t and byte
					// offset i; on failure the cursor keeps its previous values.
					if (b)
					{ myPen.iD = j; myPen.iW = t; myPen.iR = i; }

					readStream.Close();
					return b;
				}
				catch (Exception)
				{
					if (readStream != null) readStream.Close();
					return false;
				}
			}
		}

		/// <summary>
		/// Finds the byte offset for DT_index in one open file, relying on dates rising from offset
		/// 1024 to iW. It runs a page-level bisection on each page's first record, then a
		/// record-level bisection inside the chosen page, then steps to the neighbouring record for
		/// modes -1 and 1. A break during the search returns true with Index still 0.
		/// </summary>
		public bool GetIndex(FileStream readStream, DateTime DT_index, int IndexType, long iW, out long Index)
		{
			Index = 0;
			lock (this)
			{
				try
				{
					// A mode outside -1..1 returns false with Index 0.
					if (IndexType < -1 || IndexType > 1) return false;
					//ищем в промежутке от iF2 до iF3, т.е. конца загруженного файла
					long iF2 = L_title;
					long iF3 = readStream.Length;
					//Если iW не содержит индекс, то узнаем его
					if (iW < 0 || iW > readStream.Length)
					{
						// A negative iW, or one beyond the file length, is recomputed by scanning
						// the whole file.
						if (!GetIndex(readStream, out iW)) return false;
					}
					DateTime DT1, DT2;

					//быстро проверим не запрашивают ли данные, выходящие из границ
					if (!GetDT(readStream, L_title + L_tshift, out DT1)) return false;
					if (BreakFlag) return BreakFlag;
					// DT1 is the first record's date and DT2 the newest record's date. A target
					// outside that span is answered without any search.
					if (!GetDT(readStream, iW + L_tshift, out DT2)) return false;
					if (BreakFlag) return BreakFlag;

					// Target after the newest record: mode -1 returns iW, mode 1 returns the file
					// length (one past the last byte), which GetBlock, SetInfo and GetPointCount
					// check for, and mode 0 fails.
					if (DT_index > DT2)
					{
						bool result = true;
						switch (IndexType)
						{
							case -1:
								Index = iW;
								break;
							case 0:
								//не определенно
								result = false;
								break;
							case 1:
								Index = readStream.Length;
								break;
						}
						return result;
					}
					else if (DT_index < DT1)
					{
						// Target before the first record: mode -1 sets Index to -1 and still
						// returns true, while mode 1 gives offset 1024, the first record.
						bool result = true;
						switch (IndexType)
						{
							case -1:
								Index = -1;
								break;
							case 0:
								//не определенно
								result = false;
								break;
							case 1:
								Index = L_title;
								break;
						}
						return result;
					}

					//динамическими шагами в промежутке от iF2 до iF3, идем по весу страниц
					long step, i;
					step = (long)Math.Floor((Double)((iW - L_title + L_page) / L_page)) * L_page;
					// The first probe is the page that holds iW. iF2 and iF3 bound the search as
					// page offsets, where iF2 moves up after probes that are earlier than the
					// target and iF3 moves down after probes that are later.
					i = (long)Math.Floor((Double)(iW / L_page)) * L_page;
					// r is the result of comparing the probe with the target: 0 when the dates are
					// equal, 1 when the probe is later than the target, 2 when the probe is
					// earlier.
					byte r = 1;

					iF2 = L_title;
					iF3 = i + L_page;

					while (r != 0)
					{
						if (BreakFlag) return BreakFlag;
						DateTime DT;
						if (!GetDT(readStream, i + L_tshift, out DT)) return false;
						if (BreakFlag) return BreakFlag;

						if (DT_index == DT) r = 0;
						else r = (byte)(Convert.ToByte(DT_index > DT) + 1);

						switch (r)
						{
							case 0:
								iF3 = i;
								break;
							case 1:
								iF3 = i;
								break;
							case 2:
								iF2 = i;
								break;
						}

						if (r != 0)
						{
							//вычисляем шаг страницы в динамике
							step = (long)Math.Floor((Double)(iF3 - iF2) / L_page);
							if (Math.Abs(step / 2) < 1)
							{
								break;
							}

							// The page span is halved, rounding down, and the next probe lies that
							// many pages after iF2, e.g. iF2 1024 and iF3 1024 + 10 pages give
							// step 5 and a probe at 1024 + 2560.
							if (Math.Floor((Double)(step / 2)) != step / 2) step = (long)Math.Floor((Double)((step + 1) / 2));
							else step = (long)Math.Floor((Double)step / 2);

							i = iF2 + step * L_page;
						}
					}

					// The page to search is adjusted: mode -1 after an overshoot goes back one
					// page, and mode 1 after falling short goes forward one page.
					switch (r)
					{
						case 0:
							//Нашли
							break;
						case 1:
							//слишком далеко перескочили
							if (IndexType == -1) i = i - L_page;	//Ищем максимально близкий индекс
							// Stepping back from the first data page leaves no earlier record, so
							// -1 marks "none before the target".
							if (i < L_title) i = -1;
							break;
						case 2:
							//меньше не дошли до индекса
							if (IndexType == 1) i = i + L_page;		//Ищем максимально близкий индекс
							break;
					}

					// Mode 1 steps back one page whenever the page search was inexact and an
					// earlier data page exists. After an undershoot this cancels the step above;
					// after an overshoot the record search starts on the page before the probe.
					if (IndexType == 1 && r != 0 && i - L_page >= L_title) i -= L_page;

					//если не нашли, то ищем хоть одну запись с требуемой датой
					if (r != 0 && i != -1)
					{
						// The record bisection works inside the page at i, between the page start
						// and start + 488 (the end of slot 7). It halves the span in bytes, 244
						// then 122 then 61, and stops once it falls below one record.
						double ik;
						ik = 8 * L_rec;
						iF2 = i;
						iF3 = i + 8 * L_rec;
						while (r != 0)
						{
							if (BreakFlag) return BreakFlag;
							DateTime DT;
							if (!GetDT(readStream, i + L_tshift, out DT)) return false;
							if (BreakFlag) return BreakFlag;

							if (DT_index == DT) r = 0;
							else r = (byte)(Convert.ToByte(DT_index > DT) + 1);

							switch (r)
							{
								case 0:
									iF3 = i;
									break;
								case 1:
									iF3 = i;
									break;
								case 2:
									iF2 = i;
									break;
							}

							if (r != 0)
							{
								//вычисляем шаг записи в динамике
								ik = iF3 - iF2;
								ik = ik / 2;

								// A half-span under one record means the neighbouring slots are
								// already settled, so the loop ends with r from the last probe.
								if (Math.Abs(ik) < 1 * L_rec) break;

								i = iF2 + (long)Math.Floor(Math.Abs(ik));
								// A half-span with a .5 part would land in the middle of a record,
								// so 31 (half a record rounded up) is added, e.g. ik 91.5 gives 91
								// + 31 = 122, exactly two records on.
								if (Math.Floor(ik) != ik) i += (int)Math.Floor(L_rec / 2.0) + 1;
							}
						}

						switch (r)
						{
							case 0:
								//Нашли
								break;
							// Mode -1 after an overshoot moves to the previous record; from slot 0
							// that is slot 7 of the previous page, 85 bytes back.
							case 1:
								//слишком далеко перескочили
								if (IndexType == -1) if (i - L_page * Math.Floor((Double)i / L_page) == 0) i = i - (L_page - 7 * L_rec); else i = i - L_rec;	//Ищем максимально близкий индекс
								// Moving back past the first record at 1024 leaves nothing
								// earlier, so -1 is returned as the offset.
								if (i < L_title) i = -1;
								break;
							case 2:
								//меньше не дошли до индекса
								if (IndexType == 1)
								{
									// Mode 1 after falling short moves to the next record. Slot 8
									// does not exist, so the offset jumps over the 24 padding
									// bytes to the next page's slot 0.
									i += L_rec;		//Ищем максимально близкий индекс
									if ((i - L_page * Math.Floor((Double)i / L_page)) / L_rec == 8) i += L_page - 8 * L_rec;
								}
								break;
						}
					}

					// Exact mode succeeds only when a record with exactly that date was hit. The
					// inexact modes return true even when Index is -1.
					Index = i;
					return (r == 0 || IndexType != 0);
				}
				catch (Exception)
				{
					return false;
				}
			}
		}

		/// <summary>
		/// Works like the pen overload but sets the event's cursor. Its nearest-below mode picks
		/// the last file whose first date is not after DT_index, and no mode has the special switch
		/// between the two files.
		/// </summary>
		public bool SetIndex(DBTree.Event_Class myPen, DateTime DT_index, int IndexType)
		{
			if (BreakFlag) return BreakFlag;

			lock (this)
			{
				FileStream readStream = null;
				try
				{
					if (IndexType < -1 || IndexType > 1) return false;
					int j = -1, t = -1;
					int d = 0;
					switch (IndexType)
					{
						case -1:
							{
								// This scan visits every folder without stopping early, so later
								// folders overwrite the choice; within one folder file 0 is
								// preferred because the break follows the first match.
								while (d < arD.Length)
								{
									for (int i1 = 0; i1 < arFN.Length; i1++)
										if (ar_iW[i1][d] != -1 && DT_index >= arDT1[i1][d])
										{
											j = d; t = i1;
											break;
										}
									d++;
								}
								break;
							}
						case 0:
							{
								while (d < arD.Length && (j == -1 || t == -1))
								{
									for (int i1 = 0; i1 < arFN.Length; i1++)
										if (ar_iW[i1][d] != -1 &&  DT_index >= arDT1[i1][d] && DT_index <= arDT2[i1][d])
										{
											j = d; t = i1;
											break;
										}
									d++;
								}
								break;
							}
						case 1:
							{
								// Nearest-above mode takes the first file whose newest date is at
								// or after the target, with no switch to file 1 when file 1 starts
								// earlier.
								while (d < arD.Length && (j == -1 || t == -1))
								{
									for (int i1 = 0; i1 < arFN.Length; i1++)
										if (ar_iW[i1][d] != -1 &&  DT_index <= arDT2[i1][d])
										{
											j = d; t = i1;
											break;
										}
									d++;
								}
								break;
							}
					}

					if (j == -1 || t == -1) return false;

					string path = myPen.arD[j] + @"\" + arFN[t];
					if (!File.Exists(path)) return false;

					readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
					if (readStream == null) return false;
					if (BreakFlag)
					{
						readStream.Close();
						return false;
					}

					long i;
					// The same in-file bisection as for pens; the event's iD, iW and iR are set
					// only on success.
					bool b = GetIndex(readStream, DT_index, IndexType, ar_iW[t][j], out i);

					if (b)
					{ myPen.iD = j; myPen.iW = t; myPen.iR = i; }

					readStream.Close();
					return b;
				}
				catch (Exception)
				{
					if (readStream != null) readStream.Close();
					return false;
				}
			}
		}

		/// <summary>
		/// Identical to the event overload except that the cursor written is the relay's.
		/// </summary>
		public bool SetIndex(DBTree.Relay_Class myPen, DateTime DT_index, int IndexType)
		{
			if (BreakFlag) return BreakFlag;

			lock (this)
			{
				FileStream readStream = null;
				try
				{
					if (IndexType < -1 || IndexType > 1) return false;
					int j = -1, t = -1;
					int d = 0;
					switch (IndexType)
					{
						case -1:
							{
								// Nearest-below mode keeps the last folder and file in date order
								// whose first date is not after the target.
								while (d < arD.Length)
								{
									for (int i1 = 0; i1 < arFN.Length; i1++)
										if (ar_iW[i1][d] != -1 &&  DT_index >= arDT1[i1][d])
										{
											j = d; t = i1;
											break;
										}
									d++;
								}
								break;
							}
						case 0:
							{
								while (d < arD.Length && (j == -1 || t == -1))
								{
									for (int i1 = 0; i1 < arFN.Length; i1++)
										if (ar_iW[i1][d] != -1 &&  DT_index >= arDT1[i1][d] && DT_index <= arDT2[i1][d])
										{
											j = d; t = i1;
											break;
										}
									d++;
								}
								break;
							}
						case 1:
							{
								while (d < arD.Length && (j == -1 || t == -1))
								{
									for (int i1 = 0; i1 < arFN.Length; i1++)
										if (ar_iW[i1][d] != -1 &&  DT_index <= arDT2[i1][d])
										{
											j = d; t = i1;
											break;
										}
									d++;
								}
								break;
							}
					}

					if (j == -1 || t == -1) return false;

					string path = myPen.arD[j] + @"\" + arFN[t];
					if (!File.Exists(path)) return false;

					readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
					if (readStream == null) return false;
					if (BreakFlag)
					{
						readStream.Close();
						return false;
					}

					long i;
					bool b = GetIndex(readStream, DT_index, IndexType, ar_iW[t][j], out i);

					if (b)
					{ myPen.iD = j; myPen.iW = t; myPen.iR = i; }

					readStream.Close();
					return b;
				}
				catch (Exception)
				{
					if (readStream != null) readStream.Close();
					return false;
				}
			}
		}

		/// <summary>
		/// Устанавливает индекс на последнюю запись которая указана в файле
		/// </summary>
		public bool GetIndex(FileStream readStream, out long Index)
		{
			// Finds the newest record by visiting every slot from offset 1024 on, skipping pages
			// whose checksum fails. Dates are followed while they rise, and a backward jump is
			// tolerated as long as it stays at or above the earlier maximum. Index stays 0 when no
			// valid page is found. Returns false only for a file with less than one data page, or
			// when a read throws.
			Index = 0;
			lock (this)
			{
				try
				{
					long iF3 = readStream.Length;
					// A file shorter than the header plus one full page has no complete page to
					// check.
					if (iF3 - L_title < L_page) return false;
					long ii; DateTime DT2, DT3; byte d = 0; bool b = false; bool cs;
					// DT1 is the latest date of the current rising run, and DT2 is the highest
					// date reached before the last tolerated drop (MinValue until a drop happens).
					DateTime DT1 = DateTime.MinValue; DT2 = DateTime.MinValue;
					ii = L_title; Index = 0;
					while (ii < iF3)
					{
						// The checksum is read once, at slot 0 of each page, and b then applies to
						// all eight slots of that page.
						if (d == 0)
						{ b = false; if (GetCS(readStream, ii, out cs)) b = cs; }

						if (b) //only if not empty pages
						{
							if (!GetDT(readStream, ii + L_tshift, out DT3))
							{ break; }

							// A rising or equal date extends the run, but Index moves only while
							// the run is at or above DT2. E.g. 10:00, 10:05, 09:00, 09:30, 10:10
							// leaves Index on 10:10, and without the last record it stays on
							// 10:05. A drop below DT2 ends the scan.
							if (DT3 >= DT1)
							{ DT1 = DT3; if (DT1 >= DT2) Index = ii; }
							else if (DT2 > DT3) break;
							else { DT2 = DT1; DT1 = DT3; }
						}

						// After slot 7 the offset jumps 512 - 427 = 85 bytes to the next page's
						// slot 0.
						if (d == 7)
						{
							d = 0;
							ii += L_page - 7 * L_rec;
						}
						else
						{ d++; ii += L_rec; }
					}
					return true;
				}
				catch (Exception)
				{
					return false;
				}
			}
		}

		/// <summary>
		/// Получает блок записей для трубы необходимой длинны - не работает правильно с разрывами базы
		/// </summary>
		/// <param name="myPen">Запись, поля которой не будут изменены</param>
		/// <param name="Count">Количество записей входящих в блок. если < 0 - то назад по времени</param>
		/// <param name="arDB">Найденный массив, если найдено 0 записей, то вернет пустой массив (не NULL)</param>
		/// <returns>Вернется True, если не возникло ошибок</returns>
		public bool GetBlock(DBTree.Pen_Class myPen, long Count, out ArrayList arDB)
		{
			// Works in two phases. The loops copy whole pages into arBlock, and for each chunk
			// note in arBlockPos how many leading records to skip and in arBlockSize the exclusive
			// 1-based upper bound of records to keep; decoding into PenData happens only after the
			// loops. A break during copying therefore returns true with an empty list. The pen's
			// iD, iW and iR are left after the last record taken, so the next call continues from
			// there.
			lock (this)
			{
				ArrayList arDB_local = new ArrayList();
				arDB = arDB_local;
				//Local variable
				ArrayList arBlock = new ArrayList();
				ArrayList arBlockPos = new ArrayList();
				ArrayList arBlockSize = new ArrayList();

				FileStream readStream = null;
				try
				{
					long t = myPen.iD;
					// cs counts the records gathered so far, and ds is the offset limit inside the
					// current file: the upper end when reading forward, the lower end when reading
					// backward.
					long cs = 0;
					long ds = -1;

					DateTime SearchDT = DateTime.MinValue;

					//Отрицательный проход итерируется уже с учетом начала Small-файла
					if (Count < 0) SearchDT = DateTime.MaxValue;
					// SearchDT is the date boundary used to choose files and re-find positions. It
					// starts at the cursor record's date shifted by 1 ms (earlier going forward,
					// later going backward) so the strict comparisons with file ranges still
					// include that second, e.g. a cursor at 12:00:05 gives 12:00:04.999 going
					// forward.
					if (myPen.iR >= 0 && myPen.iW >= 0 && myPen.iW < arFN.Length)
					{
						string path = arD[t] + @"\" + arFN[myPen.iW];
						if (File.Exists(path))
						{
							readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
							if (readStream != null)
							{
								if (myPen.iR <= readStream.Length)
								{
									DateTime DT;
									// запись iR всегда приводит к ближайшему сверху индекса
									if (GetDT(readStream, myPen.iR + L_tshift, out DT))
									{
										if (Count >= 0) DT = DT.AddMilliseconds(-1);
										else DT = DT.AddMilliseconds(1);
										SearchDT = DT;
									}
								}
								readStream.Close();
							}
						}
					}
					// Forward reading walks file 0 and file 1 of each folder in date order, taking
					// records until |Count| are gathered or the folders run out.
					if (Count >= 0)
					{
						while (t >= 0 && t < myPen.arD.Length && cs < Math.Abs(Count))
						{
							// Returns true with an empty list, because nothing has been decoded
							// yet at this point.
							if (BreakFlag) return true;

							if (myPen.iW < 0 || myPen.iW >= arFN.Length) return false;

							string path = arD[t] + @"\" + arFN[myPen.iW];

							// Only a file whose newest date is after SearchDT can hold further
							// records; any other file goes straight to the file switch below.
							if (File.Exists(path) && SearchDT < arDT2[myPen.iW][t])
							{
								readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
								if (readStream == null) { arDB = arDB_local; return false; }

								// After a file switch iR is -1, so it is re-found as the first
								// record at or after SearchDT in the new file.
								if (myPen.iR > readStream.Length || myPen.iR < 0)
								{
									long iRR;
									if (GetIndex(readStream, SearchDT, Count >= 0 ? 1 : -1, ar_iW[myPen.iW][t], out iRR)) myPen.iR = iRR;
								}

								if (myPen.iR >= 0 && myPen.iR < readStream.Length)
								{
									// ds is the upper limit: the newest record of the file. For
									// file 1 when it starts before file 0, reading stops at the
									// last record before file 0's first date so the walk can
									// continue in file 0.
									switch (myPen.iW)
									{
										case 0:
											ds = ar_iW[myPen.iW][t];
											break;
										case 1:
											//Отрицательный проход, поэтому ograni4enie snizu, т.к. ищем блок в большом файле
											ds = ar_iW[myPen.iW][t];
											if (arDT1[1][t] < arDT1[0][t] && SearchDT < arDT1[0][t])
											{
												long iRR;
												if (GetIndex(readStream, arDT1[0][t], -1, ar_iW[1][t], out iRR)) ds = iRR; else ds = -1;
											}
											break;
									}

									if (myPen.iR < ds)
									{
										// Сколько записей мы можем прочитать
										long zs1 = (long)Math.Floor((Double)ds / L_page);
										// zs1 and zs2 are the page and slot just past ds (slot 8
										// rolls over to the next page), and zs3 and zs4 are the
										// page and slot of iR. Their difference counts the records
										// from iR to ds inclusive, e.g. iR 1024 and ds 1597 give
										// 3, 2, 2, 0 and (3-2)*8 + 2 = 10.
										long zs2 = (ds - zs1 * L_page) / L_rec;
										zs2++;
										if (zs2 == 8) { zs1++; zs2 = 0; }
										long zs3 = (long)Math.Floor((Double)myPen.iR / L_page);
										long zs4 = (long)Math.Floor((Double)(myPen.iR - zs3 * L_page) / L_rec);

										long zs5;
										// zs5 is the number of records taken from this file: the
										// smaller of what is still wanted and what is available.
										if (Math.Abs(Count) - cs <= (zs1 - zs3) * 8 + (zs2 - zs4)) zs5 = Math.Abs(Count) - cs;
										else zs5 = (zs1 - zs3) * 8 + (zs2 - zs4);

										long zs6; long zs7;
										// When iR is at slot 0, zs6 rounds zs5 up to whole pages,
										// e.g. 10 records need 16 slots, which is two pages.
										if (zs4 == 0)
										{
											//Сколько страниц нам необходимо для этого
											zs6 = zs5;
											//Кратно ли кол-во страниц 8ми (кратно размеру страницы)
											if (Math.Floor((double)zs5 / 8) * 8 != zs5) zs6 = (long)((Math.Floor((double)zs5 / 8) + 1) * 8);
											//Если округляем, то в конце писать не нужно
											zs7 = zs6 - zs5;
										}
										else
										{
											//Это тоже верно, но округляем ка
											zs6 = (long)(Math.Floor((double)(zs4 + zs5) / 8) * 8);
											//Если округление оправдано, пишем
											if (zs6 < zs4 + zs5) zs6 = zs6 + 8;
											// Otherwise zs4 leading slots of the first page come
											// before iR and are skipped; zs6 rounds zs4 + zs5 up
											// to whole pages, e.g. zs4 3 and zs5 10 give 13, then
											// 16, and records 4..13 of the chunk are kept.
											zs7 = zs4;
										}

										// Reading starts at iR's page start so the buffer always
										// begins on a page boundary, which the checksum step of
										// the decoder relies on.
										readStream.Seek(zs3 * L_page, SeekOrigin.Begin);
										arBlock.Add(new byte[zs6 / 8 * L_page]);
										arBlockPos.Add(zs7);
										arBlockSize.Add(zs7 + zs5 + 1);

										// The pages are read, and then iR moves to the slot after
										// the last record taken, e.g. zs3 2, zs4 3 and zs5 10 give
										// 1024 + 512 + 5*61 = 1841, which is page 3 slot 5.
										readStream.Read((byte[])arBlock[arBlock.Count - 1], 0, (int)(zs6 / 8 * L_page));

										//Смещаем указатель - Block.Count должен быть = 0
										if (Count != 0)
											myPen.iR = (zs3 * L_page + (zs4 + zs5) / 8 * L_page + (zs4 + zs5 - (zs4 + zs5) / 8 * 8) * L_rec);
										else
										{
											if (((myPen.iR - L_page * Math.Floor((Double)myPen.iR / L_page)) / L_rec) == 7)
												myPen.iR = myPen.iR + (L_page - 7 * L_rec);
											else
												myPen.iR = myPen.iR + L_rec;
										}

										//Общее кол-во считанных записей
										cs = cs + zs5;
									}
								}
								readStream.Close();
							}
							if (cs < Math.Abs(Count))
							{
								// More records are still needed, so the next file is chosen. iR is
								// set to -1 to force a fresh lookup from SearchDT there.
								switch (myPen.iW)
								{
									case 0:
										{
											myPen.iR = -1;
											// Leaving file 0, SearchDT advances to file 0's end.
											// If file 0 ends no earlier than file 1, this folder
											// is finished and the walk goes to the next folder's
											// file 0; otherwise it continues with file 1 in this
											// folder.
											if (arDT2[0][t] != DateTime.MinValue && SearchDT < arDT2[0][t]) SearchDT = arDT2[0][t];
											if (arDT2[0][t] >= arDT2[1][t]) { myPen.iW = 0; t++; } else myPen.iW = 1;
											break;
										}
									case 1:
										{
											// Leaving file 1: if file 1 started before file 0 and
											// SearchDT is still before file 0's start, the walk
											// moves to file 0 here, or to the next folder when
											// file 0 has no data. If file 1 instead ends after
											// file 0, SearchDT jumps to file 1's end and the next
											// folder's file is chosen by where that end falls.
											myPen.iR = -1;
											//Если в заданной половине уже есть первая дата первого большого файла, то пропускаем его
											if (arDT1[1][t] < arDT1[0][t] && SearchDT < arDT1[0][t])
											{
												// Есть в той же поллвине
												if (arDT1[0][t] != DateTime.MaxValue)
												{
													if (SearchDT < arDT1[0][t]) SearchDT = arDT1[0][t];
													myPen.iW = 0;
												}
												else
												{
													if (arDT2[1][t] != DateTime.MinValue && SearchDT < arDT2[1][t]) SearchDT = arDT2[1][t];
													myPen.iW = 0; t++;
												}
											}
											else if (arDT2[0][t] < arDT2[1][t])
											{
												if (arDT2[1][t] != DateTime.MinValue && SearchDT < arDT2[1][t]) SearchDT = arDT2[1][t];
												t++;
												if (t < myPen.arD.Length)
												{
													// Before the next folder's file 0 starts, file 1 is
													// chosen; inside file 0's span, file 0; between file
													// 0's end and file 1's end, file 1; otherwise file
													// 0. Each break leaves the switch and so skips the
													// default assignment below.
													if (arDT2[1][t - 1] >= arDT1[1][t] && arDT2[1][t - 1] < arDT1[0][t]) { myPen.iW = 1; break; }
													if (arDT2[1][t - 1] >= arDT1[0][t] && arDT2[1][t - 1] < arDT2[0][t]) { myPen.iW = 0; break; }
													if (arDT2[1][t - 1] >= arDT2[0][t] && arDT2[1][t - 1] < arDT2[1][t]) { myPen.iW = 1; break; }
												}
												myPen.iW = 0;
											}
											break;
										}
								}
							}
						}
						// t may equal arD.Length here, when the walk ran past the last folder; the
						// next forward call then reads nothing.
						myPen.iD = t;
					}
					// Backward reading mirrors the forward walk: it moves to earlier files and
					// folders and keeps the records that end at the cursor.
					if (Count < 0)
					{
						while (t >= 0 && t < myPen.arD.Length && cs < Math.Abs(Count))
						{
							if (BreakFlag) return true;

							if (myPen.iW < 0 || myPen.iW >= arFN.Length) return false;

							string path = arD[t] + @"\" + arFN[myPen.iW];

							// A file qualifies only if it starts before SearchDT and ends after
							// the folder's cut arDT0, so records already covered by the previous
							// folder are not read again.
							if (File.Exists(path) && SearchDT > arDT1[myPen.iW][t] && arDT0[t] < arDT2[myPen.iW][t])
							{
								readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
								if (readStream == null) { arDB = arDB_local; return false; }

								// Here the lookup places iR on the last record at or before
								// SearchDT.
								if (myPen.iR > readStream.Length || myPen.iR < 0)
								{
									long iRR;
									if (GetIndex(readStream, SearchDT, Count >= 0 ? 1 : -1, ar_iW[myPen.iW][t], out iRR)) myPen.iR = iRR;
								}

								if (myPen.iR >= 0 && myPen.iR < readStream.Length)
								{
									DateTime dt; long iRR;
									// ds is the lower limit. For file 0 it is the first record
									// after the cut arDT0. For file 1 it is the first record after
									// the earlier of arDT0 and file 0's end when SearchDT is past
									// file 0's end and file 1 ends later, or the first after arDT0
									// when SearchDT is at or before file 0's start and file 1
									// starts earlier; otherwise it is -1 and nothing is read.
									switch (myPen.iW)
									{
										case 0:
											// Порезка максимумом в пределах файла
											dt = arDT0[t];
											if (GetIndex(readStream, dt, +1, ar_iW[0][t], out iRR))
												ds = iRR;
											else ds = -1;
											break;
										case 1:
											// Порезка максимумом в пределах файла
											dt = arDT0[t];

											// Если есть в той же половине, порезать по началу той же половины
											if (SearchDT > arDT2[0][t] && arDT2[1][t] > arDT2[0][t])
											{
												if (arDT2[0][t] < dt) dt = arDT2[0][t];
												if (GetIndex(readStream, dt, +1, ar_iW[1][t], out iRR))
													ds = iRR;
												else ds = -1;
											}
											// Если есть в другой половине, порезать по началу той половины
											else if (SearchDT <= arDT1[0][t] && arDT1[1][t] < arDT1[0][t])
											{
												if (GetIndex(readStream, dt, +1, ar_iW[1][t], out iRR))
													ds = iRR;
												else ds = -1;
											}
											else ds = -1;
											break;
									}

									// The ds > 0 test also rules out the -1 "none" result.
									if (myPen.iR > ds && ds > 0)
									{
										// Сколько записей мы можем прочитать
										long zs1 = (long)Math.Floor((Double)(myPen.iR - ds) / L_page);
										// Counts the records from ds up to iR inclusive: zs1 full
										// pages of distance, then zs2 slots, e.g. ds 1024 and iR
										// 1597 give 1*8 + 2 = 10.
										long zs2 = (long)Math.Floor((Double)(myPen.iR - ds - zs1 * L_page) / L_rec);
										zs2++;
										if (zs2 == 8) { zs1++; zs2 = 0; }

										// zs5 is the number of records taken here: the smaller of
										// what is still wanted and what lies between ds and iR.
										long zs5;
										if (Math.Abs(Count) - cs <= (zs1 * 8 + zs2)) zs5 = Math.Abs(Count) - cs;
										else zs5 = zs1 * 8 + zs2;

										long zs6; long zs7;
										// When zs2 is 0 the read ends on a full page; zs6 rounds
										// zs5 up to whole pages and zs7 skips the extra leading
										// records so the last zs5 are kept, e.g. zs5 10 gives zs6
										// 16, zs7 6 and records 7..16 kept.
										if (zs2 == 0)
										{
											//Сколько страниц нам необходимо для этого
											zs6 = zs5;
											//Кратно ли кол-во страниц 8ми (кратно размеру страницы)
											if (Math.Floor((double)zs5 / 8) * 8 != zs5) zs6 = zs6 + (long)(8 - (zs5 - Math.Floor((double)zs5 / 8) * 8));

											//Если округляем, то в конце писать не нужно
											zs7 = zs6 - zs5;
											readStream.Seek(L_title + zs1 * L_page - (long)(Math.Floor((double)zs6 / 8) * L_page), SeekOrigin.Begin);
										}
										else
										{
											//Это тоже верно, но округляем ка
											zs6 = (long)(Math.Floor((double)(zs5) / 8) * 8);
											// Otherwise the last page is used only up to slot
											// zs2-1. One page is added when the remainder fits in
											// those zs2 slots and two when it does not, and zs7
											// subtracts the 8 - zs2 unused tail slots, e.g. zs2 3
											// and zs5 5 give zs6 16, zs7 6 and records 7..11 kept.
											if (zs5 - zs6 <= zs2)
											{
												//Если округление оправдано, пишем
												if (zs6 < zs5) zs6 = zs6 + 8;
											}
											else
												//Если округление оправдано, пишем
												if (zs6 < zs5) zs6 = zs6 + 16;
											//Вычисляем кол-во просвета от конца последней страницы до требованй для считывания индекса
											zs7 = zs6 - zs5 - (8 - zs2);
											readStream.Seek(L_title + zs1 * L_page - (long)(L_page * Math.Floor((double)(zs6 - 8) / 8)), SeekOrigin.Begin);
										}

										// Each chunk's buffer, skip count and bound are added
										// together, so the three lists stay aligned by index for
										// the decoder.
										arBlock.Add(new byte[zs6 / 8 * L_page]);
										arBlockPos.Add(zs7);
										arBlockSize.Add(zs7 + zs5 + 1);
										readStream.Read((byte[])arBlock[arBlock.Count - 1], 0, (int)(zs6 / 8 * L_page));

										//Смещаем указатель - Block.Count должен быть = 0
										if (Count != 0)
										{
											// iR is stepped back zs5 - zs2 slots from L_title +
											// zs1 pages, with a 24-byte padding correction when
											// that crosses a page, and then one slot forward, e.g.
											// zs1 1, zs2 3 and zs5 5 give 1536 - 122 - 24 + 61 =
											// 1451, which is slot 7 of page 1024.
											myPen.iR = L_title + zs1 * L_page - (((zs5 - zs2) / 8) * L_page) - ((zs5 - zs2 - ((zs5 - zs2) / 8) * 8) * L_rec);
											if (8 * (Math.Floor((double)(zs5 - zs2) / 8)) != (zs5 - zs2)) myPen.iR = myPen.iR - (L_page - 8 * L_rec);
											myPen.iR = myPen.iR + L_rec;
											if (Math.Floor((double)(myPen.iR - L_page * Math.Floor((Double)myPen.iR / L_page)) / L_rec) == 8)
												myPen.iR = myPen.iR + (L_page - 8 * L_rec);
										}
										else
										{
											if (((myPen.iR - L_page * Math.Floor((Double)myPen.iR / L_page)) / L_rec) == 7)
												myPen.iR = myPen.iR + (L_page - 7 * L_rec);
											else
												myPen.iR = myPen.iR + L_rec;
										}

										//Общее кол-во считанных записей
										cs = cs + zs5;
									}
								}
								readStream.Close();
							}
							if (cs < Math.Abs(Count))
							{
								// Too few records so far: the earlier file or folder is chosen
								// next, and iR is reset to -1 so it is looked up again from
								// SearchDT.
								switch (myPen.iW)
								{
									case 0:
										{
											// Leaving file 0, SearchDT drops to file 0's first
											// date. If file 0 starts no later than file 1, this
											// folder is finished and the walk goes to the previous
											// folder's file 0; otherwise it goes to file 1 here.
											myPen.iR = -1;
											//Цм начало ли нашего ФАЙЛА?
											if (arDT1[0][t] != DateTime.MinValue && SearchDT > arDT1[0][t]) SearchDT = arDT1[0][t];
											//Если малый файл левее большого, то t--
											if (arDT1[0][t] <= arDT1[1][t]) { myPen.iW = 0; t--; } else myPen.iW = 1;
											break;
										}
									case 1:
										{
											// Leaving file 1: if file 1 started after file 0 and
											// SearchDT is past file 0's start, the walk moves to
											// file 0 here, or to the previous folder when file 0
											// has no data. If file 1 starts earlier, SearchDT
											// drops to file 1's start and the previous folder's
											// file with the later end is chosen. SearchDT is never
											// set before arDT0.
											myPen.iR = -1;
											//Если в заданной половине уже есть первая дата первого большого файла, то пропускаем его
											if (arDT1[1][t] > arDT1[0][t] && SearchDT > arDT1[0][t])
											{
												// Есть в той же полловине
												if (arDT1[0][t] != DateTime.MaxValue)
												{
													if (SearchDT > arDT1[0][t]) SearchDT = arDT1[0][t];
													myPen.iW = 0;
												}
												else
												{
													if (arDT1[1][t] != DateTime.MaxValue && SearchDT > arDT1[1][t]) SearchDT = arDT1[1][t];
													myPen.iW = 0; t--;
												}
												// Не дальше начала следующей пары файлов
												if (SearchDT < arDT0[t]) SearchDT = arDT0[t];
											}
											else if (arDT1[0][t] > arDT1[1][t])
											{
												if (arDT1[1][t] != DateTime.MaxValue && SearchDT > arDT1[1][t])
												{
													SearchDT = arDT1[1][t];
													// Не дальше начала следующей пары файлов
													if (SearchDT < arDT0[t]) SearchDT = arDT0[t];
												}
												t--;
												// The first else belongs to the inner if. With t at
												// -1 the loop ends anyway and iW becomes 0.
												if (t >= 0) if (arDT2[1][t] > arDT2[0][t]) myPen.iW = 1; else myPen.iW = 0;
												else myPen.iW = 0;
											}
											break;
										}
								}
							}
						}
						// iD may be -1 here, when the walk went past the first folder.
						myPen.iD = t;
					}

					// cq is the slot 0..7 within a page, cp the page within the chunk, xb the
					// offset of the current record in the chunk buffer, rq the chunk index, and xa
					// the checksum flag for the current page.
					float fl = 0;
					byte cq = 0;
					long cp = 0;
					byte xa = 0;
					long xb = 0;
					int rq = 0;

					//Подсчет индекса канала и тренда в зависимости от того какой объект передан: Канал1 (ch)[0..5], Тренд1 (t)[6..11]
					int tt1;
					// "Канал n" gives float slot n-1 and any other pen name gives n-1+6, e.g.
					// "Тренд 2" gives slot 7, read from record bytes 28..31. A name too short or
					// not numeric after its sixth character throws, and the method returns false.
					if (myPen.Name.Substring(0, 5) == "Канал") tt1 = 0;
					else tt1 = ChanCount;
					byte rc = (byte)(Convert.ToByte(myPen.Name.Substring(6, myPen.Name.Length - 6)) - 1 + tt1);
					byte[] arBuf;
					// With no chunk copied, the method returns true with the empty list.
					if (arBlock.Count > rq) arBuf = (byte[])arBlock[rq]; else return true;
					DateTime DTr = DateTime.MinValue;
					if (arBuf.Length < L_page) return false;

					byte[] farr = new byte[4];
					while (true)
					{
						// A break keeps the records decoded so far. Every record in a buffer, kept
						// or skipped, has its date built from bytes 55..60, and bytes that form no
						// valid date throw, which ends the call with false.
						if (BreakFlag) { break; }
						//Считываем дату на данной странице
						DTr = new DateTime(2000 + arBuf[3 + xb + L_tshift], arBuf[4 + xb + L_tshift], arBuf[5 + xb + L_tshift], arBuf[0 + xb + L_tshift], arBuf[1 + xb + L_tshift], arBuf[2 + xb + L_tshift]);

						long xm = xb;
						xb = xb + rc * 4;
						// The four value bytes are copied in reverse order, so record byte 3 of
						// the slot becomes farr[0], and farr is then read as a float in the
						// machine's byte order.
						for (byte i = 0; i < 4; i++) farr[i] = arBuf[xb + 4 - 1 - i];
						unsafe { fixed (byte* pb = farr) { float* p = (float*)pb; fl = *p; } }
						// The checksum is checked once per page: the sum of the 488 record bytes
						// must equal the 24-bit number in the page's last three bytes, with byte
						// 511 as the high byte. A mismatch sets error 100 on all eight records of
						// that page.
						if (cq == 0) //only 1 times per page
						{
							xa = 0;
							long sm = 0;
							// A chunk that ends before a full page stops decoding, and the records
							// already added are kept.
							if (arBuf.Length >= (xm + L_page))
							{
								for (long j = 0; j < 8; j++)
								//summirovanie po akkorodu v raznyh str iz 8i s uchetom padding
								{ for (long i = 0; i < L_rec; i++) sm += arBuf[xm + L_rec * j + i]; }
								long df2 = arBuf[xm + L_page - 1] * 256 * 256 + arBuf[xm + L_page - 2] * 256 + arBuf[xm + L_page - 3];

								// Сектор поврежден?
								if (sm != df2) xa = 100;
							}
							else
							{
								break;
							}
						}
						// A record is kept when its 1-based index in the chunk is above arBlockPos
						// and below arBlockSize, e.g. Pos 3 and Size 14 keep records 4..13.
						if (cp * 8 + cq + 1 > (long)arBlockPos[rq])
							if ((cp * 8 + cq + 1) < (long)arBlockSize[rq])
								arDB_local.Add(new DB.PenData(DTr, fl, xa));

						cq++;
						if (cq == 8) { cp++; cq = 0; }

						// Moves to the next slot; after slot 7 the offset lands on the next page's
						// start inside the same buffer.
						xb = cp * L_page + cq * L_rec;

						// Once the buffer cannot hold another whole record, decoding moves to the
						// next chunk with its own skip count and bound.
						if (arBuf.Length * 1.0 < xb + L_rec)    //При переходе на новую страницу, т.е. после чтения последней записи на текущей странице
						{
							rq++;
							if (arBlock.Count > rq)
							{
								arBuf = (byte[])arBlock[rq];

								if (arBuf.Length < L_page) { break; }
								xb = 0;
							}
							else
							{
								break;
							}

							cp = 0; cq = 0;
						}
					}
					// The lists are cleared and trimmed so the page buffers can be released before
					// returning.
					if (arBlock.Count > 0) { arBlock.Clear(); arBlock.TrimToSize(); }
					if (arBlockPos.Count > 0) { arBlockPos.Clear(); arBlockPos.TrimToSize(); }
					if (arBlockSize.Count > 0) { arBlockSize.Clear(); arBlockSize.TrimToSize(); }
					arDB = arDB_local;
					return true;
				}
				catch (Exception)
				{
					// On an exception the stream is closed and the records decoded so far are
					// returned, with false as the result.
					if (readStream != null) readStream.Close();
					if (arBlock.Count > 0) { arBlock.Clear(); arBlock.TrimToSize(); }
					if (arBlockPos.Count > 0) { arBlockPos.Clear(); arBlockPos.TrimToSize(); }
					if (arBlockSize.Count > 0) { arBlockSize.Clear(); arBlockSize.TrimToSize(); }
					arDB = arDB_local;
					return false;
				}
			}
		}

		/// <summary>
		/// Uses the same page-copy walk as the pen overload and moves the event's cursor the same
		/// way. Only decoding differs: each kept record gives its date and the state in bit 0 of
		/// byte 54.
		/// </summary>
		public bool GetBlock(DBTree.Event_Class myPen, long Count, out ArrayList arDB)
		{
			lock (this)
			{
				ArrayList arDB_local = new ArrayList();
				arDB = arDB_local;
				//Local variable
				ArrayList arBlock = new ArrayList();
				ArrayList arBlockPos = new ArrayList();
				ArrayList arBlockSize = new ArrayList();

				FileStream readStream = null;
				try
				{
					long t = myPen.iD;
					long cs = 0;
					long ds = -1;

					DateTime SearchDT = DateTime.MinValue;

					// A backward read starts from the latest possible date until the cursor record
					// supplies a real one.
					if (Count < 0) SearchDT = DateTime.MaxValue;
					if (myPen.iR >= 0 && myPen.iW >= 0 && myPen.iW < arFN.Length)
					{
						string path = arD[t] + @"\" + arFN[myPen.iW];
						if (File.Exists(path))
						{
							readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
							if (readStream != null)
							{
								if (myPen.iR <= readStream.Length)
								{
									DateTime DT;
									// запись iR всегда приводит к ближайшему сверху индекса
									if (GetDT(readStream, myPen.iR + L_tshift, out DT))
									{
										if (Count >= 0) DT = DT.AddMilliseconds(-1);
										else DT = DT.AddMilliseconds(1);
										SearchDT = DT;
									}
								}
								readStream.Close();
							}
						}
					}
					if (Count >= 0)
					{
						while (t >= 0 && t < myPen.arD.Length && cs < Math.Abs(Count))
						{
							if (BreakFlag) return true;

							if (myPen.iW < 0 || myPen.iW >= arFN.Length) return false;

							string path = arD[t] + @"\" + arFN[myPen.iW];

							if (File.Exists(path) && SearchDT < arDT2[myPen.iW][t])
							{
								readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
								if (readStream == null) { arDB = arDB_local; return false; }

								if (myPen.iR > readStream.Length || myPen.iR < 0)
								{
									long iRR;
									if (GetIndex(readStream, SearchDT, Count >= 0 ? 1 : -1, ar_iW[myPen.iW][t], out iRR)) myPen.iR = iRR;
								}

								if (myPen.iR >= 0 && myPen.iR < readStream.Length)
								{
									switch (myPen.iW)
									{
										case 0:
											ds = ar_iW[myPen.iW][t];
											break;
										case 1:
											//Отрицательный проход, поэтому ograni4enie snizu, т.к. ищем блок в большом файле
											ds = ar_iW[myPen.iW][t];
											if (arDT1[1][t] < arDT1[0][t] && SearchDT < arDT1[0][t])
											{
												long iRR;
												// For file 1 that starts before file 0, the forward
												// limit is the last record before file 0's first
												// date, the same as for pens.
												if (GetIndex(readStream, arDT1[0][t], -1, ar_iW[1][t], out iRR)) ds = iRR; else ds = -1;
											}
											break;
									}

									if (myPen.iR < ds)
									{
										// Сколько записей мы можем прочитать
										long zs1 = (long)Math.Floor((Double)ds / L_page);
										long zs2 = (ds - zs1 * L_page) / L_rec;
										zs2++;
										if (zs2 == 8) { zs1++; zs2 = 0; }
										long zs3 = (long)Math.Floor((Double)myPen.iR / L_page);
										long zs4 = (long)Math.Floor((Double)(myPen.iR - zs3 * L_page) / L_rec);

										long zs5;
										if (Math.Abs(Count) - cs <= (zs1 - zs3) * 8 + (zs2 - zs4)) zs5 = Math.Abs(Count) - cs;
										else zs5 = (zs1 - zs3) * 8 + (zs2 - zs4);

										long zs6; long zs7;
										if (zs4 == 0)
										{
											//Сколько страниц нам необходимо для этого
											zs6 = zs5;
											//Кратно ли кол-во страниц 8ми (кратно размеру страницы)
											if (Math.Floor((double)zs5 / 8) * 8 != zs5) zs6 = (long)((Math.Floor((double)zs5 / 8) + 1) * 8);
											//Если округляем, то в конце писать не нужно
											zs7 = zs6 - zs5;
										}
										else
										{
											//Это тоже верно, но округляем ка
											zs6 = (long)(Math.Floor((double)(zs4 + zs5) / 8) * 8);
											//Если округление оправдано, пишем
											if (zs6 < zs4 + zs5) zs6 = zs6 + 8;
											zs7 = zs4;
										}

										readStream.Seek(zs3 * L_page, SeekOrigin.Begin);
										arBlock.Add(new byte[zs6 / 8 * L_page]);
										arBlockPos.Add(zs7);
										arBlockSize.Add(zs7 + zs5 + 1);

										readStream.Read((byte[])arBlock[arBlock.Count - 1], 0, (int)(zs6 / 8 * L_page));

										//Смещаем указатель - Block.Count должен быть = 0
										if (Count != 0)
											myPen.iR = (zs3 * L_page + (zs4 + zs5) / 8 * L_page + (zs4 + zs5 - (zs4 + zs5) / 8 * 8) * L_rec);
										else
										{
											if (((myPen.iR - L_page * Math.Floor((Double)myPen.iR / L_page)) / L_rec) == 7)
												myPen.iR = myPen.iR + (L_page - 7 * L_rec);
											else
												myPen.iR = myPen.iR + L_rec;
										}

										//Общее кол-во считанных записей
										cs = cs + zs5;
									}
								}
								readStream.Close();
							}
							if (cs < Math.Abs(Count))
							{
								switch (myPen.iW)
								{
									case 0:
										{
											myPen.iR = -1;
											if (arDT2[0][t] != DateTime.MinValue && SearchDT < arDT2[0][t]) SearchDT = arDT2[0][t];
											if (arDT2[0][t] >= arDT2[1][t]) { myPen.iW = 0; t++; } else myPen.iW = 1;
											break;
										}
									case 1:
										{
											myPen.iR = -1;
											//Если в заданной половине уже есть первая дата первого большого файла, то пропускаем его
											if (arDT1[1][t] < arDT1[0][t] && SearchDT < arDT1[0][t])
											{
												// Есть в той же поллвине
												if (arDT1[0][t] != DateTime.MaxValue)
												{
													if (SearchDT < arDT1[0][t]) SearchDT = arDT1[0][t];
													myPen.iW = 0;
												}
												else
												{
													if (arDT2[1][t] != DateTime.MinValue && SearchDT < arDT2[1][t]) SearchDT = arDT2[1][t];
													myPen.iW = 0; t++;
												}
											}
											else if (arDT2[0][t] < arDT2[1][t])
											{
												if (arDT2[1][t] != DateTime.MinValue && SearchDT < arDT2[1][t]) SearchDT = arDT2[1][t];
												t++;
												if (t < myPen.arD.Length)
												{
													if (arDT2[1][t - 1] >= arDT1[1][t] && arDT2[1][t - 1] < arDT1[0][t]) { myPen.iW = 1; break; }
													if (arDT2[1][t - 1] >= arDT1[0][t] && arDT2[1][t - 1] < arDT2[0][t]) { myPen.iW = 0; break; }
													if (arDT2[1][t - 1] >= arDT2[0][t] && arDT2[1][t - 1] < arDT2[1][t]) { myPen.iW = 1; break; }
												}
												myPen.iW = 0;
											}
											break;
										}
								}
							}
						}
						myPen.iD = t;
					}
					if (Count < 0)
					{
						while (t >= 0 && t < myPen.arD.Length && cs < Math.Abs(Count))
						{
							if (BreakFlag) return true;

							if (myPen.iW < 0 || myPen.iW >= arFN.Length) return false;

							string path = arD[t] + @"\" + arFN[myPen.iW];

							if (File.Exists(path) && SearchDT > arDT1[myPen.iW][t] && arDT0[t] < arDT2[myPen.iW][t])
							{
								readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
								if (readStream == null) { arDB = arDB_local; return false; }

								if (myPen.iR > readStream.Length || myPen.iR < 0)
								{
									long iRR;
									if (GetIndex(readStream, SearchDT, Count >= 0 ? 1 : -1, ar_iW[myPen.iW][t], out iRR)) myPen.iR = iRR;
								}

								if (myPen.iR >= 0 && myPen.iR < readStream.Length)
								{
									DateTime dt; long iRR;
									switch (myPen.iW)
									{
										case 0:
											// Порезка максимумом в пределах файла
											dt = arDT0[t];
											if (GetIndex(readStream, dt, +1, ar_iW[0][t], out iRR))
												ds = iRR;
											else ds = -1;
											break;
										case 1:
											// Порезка максимумом в пределах файла
											dt = arDT0[t];

											// Если есть в той же половине, порезать по началу той же половины
											if (SearchDT > arDT2[0][t] && arDT2[1][t] > arDT2[0][t])
											{
												if (arDT2[0][t] < dt) dt = arDT2[0][t];
												if (GetIndex(readStream, dt, +1, ar_iW[1][t], out iRR))
													ds = iRR;
												else ds = -1;
											}
											// Если есть в другой половине, порезать по началу той половины
											else if (SearchDT <= arDT1[0][t] && arDT1[1][t] < arDT1[0][t])
											{
												if (GetIndex(readStream, dt, +1, ar_iW[1][t], out iRR))
													ds = iRR;
												else ds = -1;
											}
											else ds = -1;
											break;
									}

									if (myPen.iR > ds && ds > 0)
									{
										// Сколько записей мы можем прочитать
										long zs1 = (long)Math.Floor((Double)(myPen.iR - ds) / L_page);
										long zs2 = (long)Math.Floor((Double)(myPen.iR - ds - zs1 * L_page) / L_rec);
										zs2++;
										if (zs2 == 8) { zs1++; zs2 = 0; }

										long zs5;
										if (Math.Abs(Count) - cs <= (zs1 * 8 + zs2)) zs5 = Math.Abs(Count) - cs;
										else zs5 = zs1 * 8 + zs2;

										long zs6; long zs7;
										if (zs2 == 0)
										{
											//Сколько страниц нам необходимо для этого
											zs6 = zs5;
											//Кратно ли кол-во страниц 8ми (кратно размеру страницы)
											if (Math.Floor((double)zs5 / 8) * 8 != zs5) zs6 = zs6 + (long)(8 - (zs5 - Math.Floor((double)zs5 / 8) * 8));

											//Если округляем, то в конце писать не нужно
											zs7 = zs6 - zs5;
											readStream.Seek(L_title + zs1 * L_page - (long)(Math.Floor((double)zs6 / 8) * L_page), SeekOrigin.Begin);
										}
										else
										{
											//Это тоже верно, но округляем ка
											zs6 = (long)(Math.Floor((double)(zs5) / 8) * 8);
											if (zs5 - zs6 <= zs2)
											{
												//Если округление оправдано, пишем
												if (zs6 < zs5) zs6 = zs6 + 8;
											}
											else
												//Если округление оправдано, пишем
												if (zs6 < zs5) zs6 = zs6 + 16;
											//Вычисляем кол-во просвета от конца последней страницы до требованй для считывания индекса
											zs7 = zs6 - zs5 - (8 - zs2);
											readStream.Seek(L_title + zs1 * L_page - (long)(L_page * Math.Floor((double)(zs6 - 8) / 8)), SeekOrigin.Begin);
										}

										arBlock.Add(new byte[zs6 / 8 * L_page]);
										arBlockPos.Add(zs7);
										arBlockSize.Add(zs7 + zs5 + 1);
										readStream.Read((byte[])arBlock[arBlock.Count - 1], 0, (int)(zs6 / 8 * L_page));

										//Смещаем указатель - Block.Count должен быть = 0
										if (Count != 0)
										{
											myPen.iR = L_title + zs1 * L_page - (((zs5 - zs2) / 8) * L_page) - ((zs5 - zs2 - ((zs5 - zs2) / 8) * 8) * L_rec);
											if (8 * (Math.Floor((double)(zs5 - zs2) / 8)) != (zs5 - zs2)) myPen.iR = myPen.iR - (L_page - 8 * L_rec);
											myPen.iR = myPen.iR + L_rec;
											if (Math.Floor((double)(myPen.iR - L_page * Math.Floor((Double)myPen.iR / L_page)) / L_rec) == 8)
												myPen.iR = myPen.iR + (L_page - 8 * L_rec);
										}
										else
										{
											if (((myPen.iR - L_page * Math.Floor((Double)myPen.iR / L_page)) / L_rec) == 7)
												myPen.iR = myPen.iR + (L_page - 7 * L_rec);
											else
												myPen.iR = myPen.iR + L_rec;
										}

										//Общее кол-во считанных записей
										cs = cs + zs5;
									}
								}
								readStream.Close();
							}
							if (cs < Math.Abs(Count))
							{
								switch (myPen.iW)
								{
									case 0:
										{
											myPen.iR = -1;
											//Цм начало ли нашего ФАЙЛА?
											if (arDT1[0][t] != DateTime.MinValue && SearchDT > arDT1[0][t]) SearchDT = arDT1[0][t];
											//Если малый файл левее большого, то t--
											if (arDT1[0][t] <= arDT1[1][t]) { myPen.iW = 0; t--; } else myPen.iW = 1;
											break;
										}
									case 1:
										{
											myPen.iR = -1;
											//Если в заданной половине уже есть первая дата первого большого файла, то пропускаем его
											if (arDT1[1][t] > arDT1[0][t] && SearchDT > arDT1[0][t])
											{
												// Есть в той же полловине
												if (arDT1[0][t] != DateTime.MaxValue)
												{
													if (SearchDT > arDT1[0][t]) SearchDT = arDT1[0][t];
													myPen.iW = 0;
												}
												else
												{
													if (arDT1[1][t] != DateTime.MaxValue && SearchDT > arDT1[1][t]) SearchDT = arDT1[1][t];
													myPen.iW = 0; t--;
												}
												// Не дальше начала следующей пары файлов
												if (SearchDT < arDT0[t]) SearchDT = arDT0[t];
											}
											else if (arDT1[0][t] > arDT1[1][t])
											{
												if (arDT1[1][t] != DateTime.MaxValue && SearchDT > arDT1[1][t])
												{
													SearchDT = arDT1[1][t];
													// Не дальше начала следующей пары файлов
													if (SearchDT < arDT0[t]) SearchDT = arDT0[t];
												}
												t--;
												if (t >= 0) if (arDT2[1][t] > arDT2[0][t]) myPen.iW = 1; else myPen.iW = 0;
												else myPen.iW = 0;
											}
											break;
										}
								}
							}
						}
						myPen.iD = t;
					}

					byte rc; byte rs;
					byte cq = 0;
					long cp = 0;
					byte xa = 0;
					long xb = 0;
					int rq = 0;

					byte[] arBuf;
					// Events need no name parsing, because every record carries the event byte at
					// the same offset.
					if (arBlock.Count > rq) arBuf = (byte[])arBlock[rq]; else return true;
					DateTime DTr = DateTime.MinValue;
					if (arBuf.Length < L_page) return false;
					while (true)
					{
						if (BreakFlag) { break; }
						//Считываем дату на данной странице
						DTr = new DateTime(2000 + arBuf[3 + xb + L_tshift], arBuf[4 + xb + L_tshift], arBuf[5 + xb + L_tshift], arBuf[0 + xb + L_tshift], arBuf[1 + xb + L_tshift], arBuf[2 + xb + L_tshift]);

						long xm = xb;
						// xb now points at the event byte of the current record, and xm still
						// points at the record start used by the checksum step.
						xb = xb + L_eshift;

						rc = arBuf[xb];
						// Only bit 0 is used, so any other bits in this byte are ignored.
						rs = (byte)(rc & 1);

						if (cq == 0) //only 1 times per page
						{
							xa = 0;
							long sm = 0;
							if (arBuf.Length >= (xm + L_page))
							{
								for (long j = 0; j < 8; j++)
								//summirovanie po akkorodu v raznyh str iz 8i s uchetom padding
								{ for (long i = 0; i < L_rec; i++) sm += arBuf[xm + L_rec * j + i]; }
								long df2 = arBuf[xm + L_page - 1] * 256 * 256 + arBuf[xm + L_page - 2] * 256 + arBuf[xm + L_page - 3];

								// Сектор поврежден?
								if (sm != df2) xa = 100;
							}
							else
							{
								break;
							}
						}

						// The same keep window as for pens applies, so chunk boundaries and
						// skipped slots are handled identically.
						if (cp * 8 + cq + 1 > (long)arBlockPos[rq])
							if ((cp * 8 + cq + 1) < (long)arBlockSize[rq])
								arDB_local.Add(new DB.SetData(DTr, Convert.ToBoolean(rs)));

						cq++;
						if (cq == 8) { cp++; cq = 0; }

						xb = cp * L_page + cq * L_rec;

						if (arBuf.Length * 1.0 < xb + L_rec)    //При переходе на новую страницу, т.е. после чтения последней записи на текущей странице
						{
							rq++;
							if (arBlock.Count > rq)
							{
								arBuf = (byte[])arBlock[rq];
								if (arBuf.Length < L_page) { break; }
								xb = 0;
							}
							else
							{
								break;
							}

							cp = 0; cq = 0;
						}
					}
					if (arBlock.Count > 0) { arBlock.Clear(); arBlock.TrimToSize(); }
					if (arBlockPos.Count > 0) { arBlockPos.Clear(); arBlockPos.TrimToSize(); }
					if (arBlockSize.Count > 0) { arBlockSize.Clear(); arBlockSize.TrimToSize(); }
					arDB = arDB_local;
					return true;
				}
				catch (Exception)
				{
					if (readStream != null) readStream.Close();
					if (arBlock.Count > 0) { arBlock.Clear(); arBlock.TrimToSize(); }
					if (arBlockPos.Count > 0) { arBlockPos.Clear(); arBlockPos.TrimToSize(); }
					if (arBlockSize.Count > 0) { arBlockSize.Clear(); arBlockSize.TrimToSize(); }
					arDB = arDB_local;
					return false;
				}
			}
		}

		/// <summary>
		/// Uses the same page-copy walk as the other overloads and moves the relay's cursor; each
		/// kept record gives its date and the state of one relay bit.
		/// </summary>
		public bool GetBlock(DBTree.Relay_Class myPen, long Count, out ArrayList arDB)
		{
			lock (this)
			{
				ArrayList arDB_local = new ArrayList();
				arDB = arDB_local;
				//Local variable
				ArrayList arBlock = new ArrayList();
				ArrayList arBlockPos = new ArrayList();
				ArrayList arBlockSize = new ArrayList();

				FileStream readStream = null;
				try
				{
					long t = myPen.iD;
					long cs = 0;
					long ds = -1;

					DateTime SearchDT = DateTime.MinValue;

					//Отрицательный проход итерируется уже с учетом начала Small-файла
					if (Count < 0) SearchDT = DateTime.MaxValue;
					if (myPen.iR >= 0 && myPen.iW >= 0 && myPen.iW < arFN.Length)
					{
						string path = arD[t] + @"\" + arFN[myPen.iW];
						if (File.Exists(path))
						{
							readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
							if (readStream != null)
							{
								if (myPen.iR <= readStream.Length)
								{
									DateTime DT;
									// запись iR всегда приводит к ближайшему сверху индекса
									if (GetDT(readStream, myPen.iR + L_tshift, out DT))
									{
										if (Count >= 0) DT = DT.AddMilliseconds(-1);
										else DT = DT.AddMilliseconds(1);
										SearchDT = DT;
									}
								}
								readStream.Close();
							}
						}
					}
					if (Count >= 0)
					{
						while (t >= 0 && t < myPen.arD.Length && cs < Math.Abs(Count))
						{
							if (BreakFlag) return true;

							if (myPen.iW < 0 || myPen.iW >= arFN.Length) return false;

							string path = arD[t] + @"\" + arFN[myPen.iW];

							if (File.Exists(path) && SearchDT < arDT2[myPen.iW][t])
							{
								readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
								if (readStream == null) { arDB = arDB_local; return false; }

								if (myPen.iR > readStream.Length || myPen.iR < 0)
								{
									long iRR;
									if (GetIndex(readStream, SearchDT, Count >= 0 ? 1 : -1, ar_iW[myPen.iW][t], out iRR)) myPen.iR = iRR;
								}

								if (myPen.iR >= 0 && myPen.iR < readStream.Length)
								{
									switch (myPen.iW)
									{
										case 0:
											ds = ar_iW[myPen.iW][t];
											break;
										case 1:
											//Отрицательный проход, поэтому ograni4enie snizu, т.к. ищем блок в большом файле
											ds = ar_iW[myPen.iW][t];
											if (arDT1[1][t] < arDT1[0][t] && SearchDT < arDT1[0][t])
											{
												long iRR;
												if (GetIndex(readStream, arDT1[0][t], -1, ar_iW[1][t], out iRR)) ds = iRR; else ds = -1;
											}
											break;
									}

									if (myPen.iR < ds)
									{
										// Сколько записей мы можем прочитать
										long zs1 = (long)Math.Floor((Double)ds / L_page);
										long zs2 = (ds - zs1 * L_page) / L_rec;
										zs2++;
										if (zs2 == 8) { zs1++; zs2 = 0; }
										long zs3 = (long)Math.Floor((Double)myPen.iR / L_page);
										long zs4 = (long)Math.Floor((Double)(myPen.iR - zs3 * L_page) / L_rec);

										long zs5;
										if (Math.Abs(Count) - cs <= (zs1 - zs3) * 8 + (zs2 - zs4)) zs5 = Math.Abs(Count) - cs;
										else zs5 = (zs1 - zs3) * 8 + (zs2 - zs4);

										long zs6; long zs7;
										if (zs4 == 0)
										{
											//Сколько страниц нам необходимо для этого
											zs6 = zs5;
											//Кратно ли кол-во страниц 8ми (кратно размеру страницы)
											if (Math.Floor((double)zs5 / 8) * 8 != zs5) zs6 = (long)((Math.Floor((double)zs5 / 8) + 1) * 8);
											//Если округляем, то в конце писать не нужно
											zs7 = zs6 - zs5;
										}
										else
										{
											//Это тоже верно, но округляем ка
											zs6 = (long)(Math.Floor((double)(zs4 + zs5) / 8) * 8);
											//Если округление оправдано, пишем
											if (zs6 < zs4 + zs5) zs6 = zs6 + 8;
											zs7 = zs4;
										}

										readStream.Seek(zs3 * L_page, SeekOrigin.Begin);
										arBlock.Add(new byte[zs6 / 8 * L_page]);
										arBlockPos.Add(zs7);
										arBlockSize.Add(zs7 + zs5 + 1);

										readStream.Read((byte[])arBlock[arBlock.Count - 1], 0, (int)(zs6 / 8 * L_page));

										//Смещаем указатель - Block.Count должен быть = 0
										if (Count != 0)
											myPen.iR = (zs3 * L_page + (zs4 + zs5) / 8 * L_page + (zs4 + zs5 - (zs4 + zs5) / 8 * 8) * L_rec);
										else
										{
											if (((myPen.iR - L_page * Math.Floor((Double)myPen.iR / L_page)) / L_rec) == 7)
												myPen.iR = myPen.iR + (L_page - 7 * L_rec);
											else
												myPen.iR = myPen.iR + L_rec;
										}

										//Общее кол-во считанных записей
										cs = cs + zs5;
									}
								}
								readStream.Close();
							}
							if (cs < Math.Abs(Count))
							{
								switch (myPen.iW)
								{
									case 0:
										{
											myPen.iR = -1;
											if (arDT2[0][t] != DateTime.MinValue && SearchDT < arDT2[0][t]) SearchDT = arDT2[0][t];
											if (arDT2[0][t] >= arDT2[1][t]) { myPen.iW = 0; t++; } else myPen.iW = 1;
											break;
										}
									case 1:
										{
											myPen.iR = -1;
											//Если в заданной половине уже есть первая дата первого большого файла, то пропускаем его
											if (arDT1[1][t] < arDT1[0][t] && SearchDT < arDT1[0][t])
											{
												// Есть в той же поллвине
												if (arDT1[0][t] != DateTime.MaxValue)
												{
													if (SearchDT < arDT1[0][t]) SearchDT = arDT1[0][t];
													myPen.iW = 0;
												}
												else
												{
													if (arDT2[1][t] != DateTime.MinValue && SearchDT < arDT2[1][t]) SearchDT = arDT2[1][t];
													myPen.iW = 0; t++;
												}
											}
											else if (arDT2[0][t] < arDT2[1][t])
											{
												if (arDT2[1][t] != DateTime.MinValue && SearchDT < arDT2[1][t]) SearchDT = arDT2[1][t];
												t++;
												if (t < myPen.arD.Length)
												{
													if (arDT2[1][t - 1] >= arDT1[1][t] && arDT2[1][t - 1] < arDT1[0][t]) { myPen.iW = 1; break; }
													if (arDT2[1][t - 1] >= arDT1[0][t] && arDT2[1][t - 1] < arDT2[0][t]) { myPen.iW = 0; break; }
													if (arDT2[1][t - 1] >= arDT2[0][t] && arDT2[1][t - 1] < arDT2[1][t]) { myPen.iW = 1; break; }
												}
												myPen.iW = 0;
											}
											break;
										}
								}
							}
						}
						myPen.iD = t;
					}
					if (Count < 0)
					{
						while (t >= 0 && t < myPen.arD.Length && cs < Math.Abs(Count))
						{
							if (BreakFlag) return true;

							if (myPen.iW < 0 || myPen.iW >= arFN.Length) return false;

							string path = arD[t] + @"\" + arFN[myPen.iW];

							if (File.Exists(path) && SearchDT > arDT1[myPen.iW][t] && arDT0[t] < arDT2[myPen.iW][t])
							{
								readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
								if (readStream == null) { arDB = arDB_local; return false; }

								if (myPen.iR > readStream.Length || myPen.iR < 0)
								{
									long iRR;
									if (GetIndex(readStream, SearchDT, Count >= 0 ? 1 : -1, ar_iW[myPen.iW][t], out iRR)) myPen.iR = iRR;
								}

								if (myPen.iR >= 0 && myPen.iR < readStream.Length)
								{
									DateTime dt; long iRR;
									switch (myPen.iW)
									{
										case 0:
											// Порезка максимумом в пределах файла
											dt = arDT0[t];
											if (GetIndex(readStream, dt, +1, ar_iW[0][t], out iRR))
												ds = iRR;
											else ds = -1;
											break;
										case 1:
											// Порезка максимумом в пределах файла
											dt = arDT0[t];

											// Если есть в той же половине, порезать по началу той же половины
											if (SearchDT > arDT2[0][t] && arDT2[1][t] > arDT2[0][t])
											{
												if (arDT2[0][t] < dt) dt = arDT2[0][t];
												if (GetIndex(readStream, dt, +1, ar_iW[1][t], out iRR))
													ds = iRR;
												else ds = -1;
											}
											// Если есть в другой половине, порезать по началу той половины
											else if (SearchDT <= arDT1[0][t] && arDT1[1][t] < arDT1[0][t])
											{
												if (GetIndex(readStream, dt, +1, ar_iW[1][t], out iRR))
													ds = iRR;
												else ds = -1;
											}
											else ds = -1;
											break;
									}

									if (myPen.iR > ds && ds > 0)
									{
										// Сколько записей мы можем прочитать
										long zs1 = (long)Math.Floor((Double)(myPen.iR - ds) / L_page);
										long zs2 = (long)Math.Floor((Double)(myPen.iR - ds - zs1 * L_page) / L_rec);
										zs2++;
										if (zs2 == 8) { zs1++; zs2 = 0; }

										long zs5;
										if (Math.Abs(Count) - cs <= (zs1 * 8 + zs2)) zs5 = Math.Abs(Count) - cs;
										else zs5 = zs1 * 8 + zs2;

										long zs6; long zs7;
										if (zs2 == 0)
										{
											//Сколько страниц нам необходимо для этого
											zs6 = zs5;
											//Кратно ли кол-во страниц 8ми (кратно размеру страницы)
											if (Math.Floor((double)zs5 / 8) * 8 != zs5) zs6 = zs6 + (long)(8 - (zs5 - Math.Floor((double)zs5 / 8) * 8));

											//Если округляем, то в конце писать не нужно
											zs7 = zs6 - zs5;
											readStream.Seek(L_title + zs1 * L_page - (long)(Math.Floor((double)zs6 / 8) * L_page), SeekOrigin.Begin);
										}
										else
										{
											//Это тоже верно, но округляем ка
											zs6 = (long)(Math.Floor((double)(zs5) / 8) * 8);
											if (zs5 - zs6 <= zs2)
											{
												//Если округление оправдано, пишем
												if (zs6 < zs5) zs6 = zs6 + 8;
											}
											else
												//Если округление оправдано, пишем
												if (zs6 < zs5) zs6 = zs6 + 16;
											//Вычисляем кол-во просвета от конца последней страницы до требованй для считывания индекса
											zs7 = zs6 - zs5 - (8 - zs2);
											readStream.Seek(L_title + zs1 * L_page - (long)(L_page * Math.Floor((double)(zs6 - 8) / 8)), SeekOrigin.Begin);
										}

										arBlock.Add(new byte[zs6 / 8 * L_page]);
										arBlockPos.Add(zs7);
										arBlockSize.Add(zs7 + zs5 + 1);
										readStream.Read((byte[])arBlock[arBlock.Count - 1], 0, (int)(zs6 / 8 * L_page));

										//Смещаем указатель - Block.Count должен быть = 0
										if (Count != 0)
										{
											myPen.iR = L_title + zs1 * L_page - (((zs5 - zs2) / 8) * L_page) - ((zs5 - zs2 - ((zs5 - zs2) / 8) * 8) * L_rec);
											if (8 * (Math.Floor((double)(zs5 - zs2) / 8)) != (zs5 - zs2)) myPen.iR = myPen.iR - (L_page - 8 * L_rec);
											myPen.iR = myPen.iR + L_rec;
											if (Math.Floor((double)(myPen.iR - L_page * Math.Floor((Double)myPen.iR / L_page)) / L_rec) == 8)
												myPen.iR = myPen.iR + (L_page - 8 * L_rec);
										}
										else
										{
											if (((myPen.iR - L_page * Math.Floor((Double)myPen.iR / L_page)) / L_rec) == 7)
												myPen.iR = myPen.iR + (L_page - 7 * L_rec);
											else
												myPen.iR = myPen.iR + L_rec;
										}

										//Общее кол-во считанных записей
										cs = cs + zs5;
									}
								}
								readStream.Close();
							}
							if (cs < Math.Abs(Count))
							{
								switch (myPen.iW)
								{
									case 0:
										{
											myPen.iR = -1;
											//Цм начало ли нашего ФАЙЛА?
											if (arDT1[0][t] != DateTime.MinValue && SearchDT > arDT1[0][t]) SearchDT = arDT1[0][t];
											//Если малый файл левее большого, то t--
											if (arDT1[0][t] <= arDT1[1][t]) { myPen.iW = 0; t--; } else myPen.iW = 1;
											break;
										}
									case 1:
										{
											myPen.iR = -1;
											//Если в заданной половине уже есть первая дата первого большого файла, то пропускаем его
											if (arDT1[1][t] > arDT1[0][t] && SearchDT > arDT1[0][t])
											{
												// Есть в той же полловине
												if (arDT1[0][t] != DateTime.MaxValue)
												{
													if (SearchDT > arDT1[0][t]) SearchDT = arDT1[0][t];
													myPen.iW = 0;
												}
												else
												{
													if (arDT1[1][t] != DateTime.MaxValue && SearchDT > arDT1[1][t]) SearchDT = arDT1[1][t];
													myPen.iW = 0; t--;
												}
												// Не дальше начала следующей пары файлов
												if (SearchDT < arDT0[t]) SearchDT = arDT0[t];
											}
											else if (arDT1[0][t] > arDT1[1][t])
											{
												if (arDT1[1][t] != DateTime.MaxValue && SearchDT > arDT1[1][t])
												{
													SearchDT = arDT1[1][t];
													// Не дальше начала следующей пары файлов
													if (SearchDT < arDT0[t]) SearchDT = arDT0[t];
												}
												t--;
												if (t >= 0) if (arDT2[1][t] > arDT2[0][t]) myPen.iW = 1; else myPen.iW = 0;
												else myPen.iW = 0;
											}
											break;
										}
								}
							}
						}
						myPen.iD = t;
					}

					byte rc; byte rb;
					byte cq = 0;
					long cp = 0;
					byte xa = 0;
					long xb = 0;
					int rq = 0;

					// "Реле n" gives ch1 = n-1 in the range 0..15, parsed after five characters; a
					// non-numeric or out-of-range name throws and returns false.
					byte ch1 = (byte)(Convert.ToByte(myPen.Name.Substring(5, myPen.Name.Length - 5)) - 1);
					byte[] arBuf;
					if (arBlock.Count > rq) arBuf = (byte[])arBlock[rq]; else return true;
					DateTime DTr = DateTime.MinValue;
					if (arBuf.Length < L_page) return false;
					while (true)
					{
						if (BreakFlag) { break; }
						//Считываем дату на данной странице
						DTr = new DateTime(2000 + arBuf[3 + xb + L_tshift], arBuf[4 + xb + L_tshift], arBuf[5 + xb + L_tshift], arBuf[0 + xb + L_tshift], arBuf[1 + xb + L_tshift], arBuf[2 + xb + L_tshift]);

						long xm = xb;
						xb = xb + L_rshift;

						// Relays 1..8 read byte 53 and relays 9..16 read byte 52, e.g. "Реле 10"
						// gives ch1 9, byte 52.
						byte rx = arBuf[xb + 1 - (int)Math.Floor((double)(ch1 / 8))];

						// rb is the bit number within the chosen byte, e.g. ch1 9 gives bit 1 and
						// mask 2.
						if (ch1 < 8) rb = ch1;
						else rb = (byte)(ch1 - 8);

						// Any nonzero masked value becomes true in the SetData entry.
						rc = (byte)(rx & (byte)(Math.Pow(2, rb)));

						if (cq == 0) //only 1 times per page
						{
							xa = 0;
							long sm = 0;
							if (arBuf.Length >= (xm + L_page))
							{
								for (long j = 0; j < 8; j++)
								//summirovanie po akkorodu v raznyh str iz 8i s uchetom padding
								{ for (long i = 0; i < L_rec; i++) sm += arBuf[xm + L_rec * j + i]; }
								long df2 = arBuf[xm + L_page - 1] * 256 * 256 + arBuf[xm + L_page - 2] * 256 + arBuf[xm + L_page - 3];

								// Сектор поврежден?
								if (sm != df2) xa = 100;
							}
							else
							{
								break;
							}
						}

						if (cp * 8 + cq + 1 > (long)arBlockPos[rq])
							if ((cp * 8 + cq + 1) < (long)arBlockSize[rq])
								arDB_local.Add(new DB.SetData(DTr, Convert.ToBoolean(rc)));

						cq++;
						if (cq == 8) { cp++; cq = 0; }

						xb = cp * L_page + cq * L_rec;

						if (arBuf.Length * 1.0 < xb + L_rec)    //При переходе на новую страницу, т.е. после чтения последней записи на текущей странице
						{
							rq++;
							if (arBlock.Count > rq)
							{
								arBuf = (byte[])arBlock[rq];
								if (arBuf.Length < L_page) { break; }
								xb = 0;
							}
							else
							{
								break;
							}

							cp = 0; cq = 0;
						}
					}
					if (arBlock.Count > 0) { arBlock.Clear(); arBlock.TrimToSize(); }
					if (arBlockPos.Count > 0) { arBlockPos.Clear(); arBlockPos.TrimToSize(); }
					if (arBlockSize.Count > 0) { arBlockSize.Clear(); arBlockSize.TrimToSize(); }
					arDB = arDB_local;
					return true;
				}
				catch (Exception)
				{
					if (readStream != null) readStream.Close();
					if (arBlock.Count > 0) { arBlock.Clear(); arBlock.TrimToSize(); }
					if (arBlockPos.Count > 0) { arBlockPos.Clear(); arBlockPos.TrimToSize(); }
					if (arBlockSize.Count > 0) { arBlockSize.Clear(); arBlockSize.TrimToSize(); }
					arDB = arDB_local;
					return false;
				}
			}
		}

		/// <summary>
		/// Ищем первое вхождение в заданном интервале с задананым фильтром из 1-ой трубы
		/// </summary>
		/// <param name="myPen">Запись, поля которой не будут изменены</param>
		/// <param name="DT_start">Время от</param>
		/// <param name="DT_finish">Время до</param>
		/// <param name="Value_start">Фильтр начала</param>
		/// <param name="Value_finish">Фильтр конца</param>
		/// <param name="Err">Учет ошибок в значении: 0 - только без ошибок, 1 - только с ошибкой, 2 - все</param>
		/// <param name="Next">Искать ли следующее вхождение в совпавшем интервале</param>
		/// <param name="PD">Найденное значение. Если найдено база приводит к примитивному виду PenData</param>
		/// <returns>True - если ошибок не возникло</returns>
		public unsafe bool Search(DBTree.Pen_Class myPen, DateTime DT_start, DateTime DT_finish, Double Value_start, Double Value_finish, byte Err, bool Next, out DB.PenData PD)
		{
			// Scans records one by one for the first whose pen value lies in [Value_start,
			// Value_finish] and whose date is not after DT_finish. A fresh call (Next false) sets
			// the start cursor from DT_start and a byte estimate SearchSize for progress; with
			// Next true it resumes at iDS, iS and iT, which after a match already point past the
			// matched record. Page checksums are not checked here.
			FileStream readStream = null;

			lock (this)
			{
				if (!Next) { myPen.ParentDevice.CopyValue = 0; SearchCount = 0; }

				// Err above 1 returns false at once; PD keeps MinValue for its date and value.
				PD = new DB.PenData(DateTime.MinValue, double.MinValue, 0); if (Err > 1) return false;

				try
				{
					// \\\\ Определяем области поиска в случае впервые зашли на метод /////
					if (!Next)
					{
						// iSS, iSS1 and sS are the start offset, folder and file. iFF, iFF1 and sF
						// are the end ones, which feed only SearchSize and do not limit the scan.
						long iSS = -1, sS = -1;
						long iFF = -1, sF = -1;
						long iSS1 = -1, iFF1 = -1;
						//Нахождение нижнего заданного индекса файла который содержит DT_start
						if (DT_start != DateTime.MinValue && DT_start > myPen.StartTime)
						{
							int i1;
							// Start point: the first folder, in date order, with a file ending at
							// or after DT_start, checking file 1 before file 0, placed on the
							// first record at or after DT_start.
							for (i1 = 0; i1 < myPen.arD.Length; i1++)
							{
								for (int j = arFN.Length - 1; j >= 0; j--)
									if (ar_iW[j][i1] >= 0)
									//Если нашли в данном файле (i_T+j) необходимую дату (гдето между ними)
									if (DT_start <= arDT2[j][i1])
									{
										string path = arD[i1] + @"\" + arFN[j];
										if (File.Exists(path))
										{
											//А тут ищем точный Индекс для DT_start
											readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
											if (GetIndex(readStream, DT_start, 1, ar_iW[j][i1], out iSS))
											{
												readStream.Close();
												iSS1 = i1;
												sS = j; break;
											}
											if (readStream != null) readStream.Close();
										}
									}
								if (iSS1 != -1 && sS != -1)
								{
									break;
								}
							}
							// If no folder holds DT_start, progress is set to 100 and the search
							// fails.
							if (i1 >= arD.Length)
							{ myPen.ParentDevice.CopyValue = 100; return false; }
						}
						else
						{
							int j;
							// Without a lower bound, the scan starts at offset 1024 of the first
							// folder with data, again checking file 1 first.
							for (j = 0; j < arD.Length; j++)
							{
								for (int m = arFN.Length - 1; m >= 0; m--)
									if (ar_iW[m][j] >= 0 && ar_iW[m][j] != -1)
									{
										string path = arD[j] + @"\" + arFN[m];
										if (File.Exists(path))
										{
											iSS = L_title; iSS1 = j; sS = m;
											break;
										}
									}
								if (iSS1 != -1 && sS != -1)
								{
									break;
								}
							}
						}
						// Нахождение Верхнего заданного индекса файла который содержит DT_finish
						if (DT_finish == DateTime.MinValue || DT_finish >= myPen.EndTime)
						{
							int i2;
							// With no upper bound, or one beyond EndTime, the end is the newest
							// record of the last folder, with file 0 preferred.
							for (i2 = arD.Length - 1; i2 >= 0; i2--)
							{
								for (int j = 0; j < arFN.Length; j++)
									if (ar_iW[j][i2] >= 0)
										if (ar_iW[j][i2] != -1)
										{
											string path = arD[i2] + @"\" + arFN[j];
											if (File.Exists(path))
											{
												iFF = ar_iW[j][i2]; iFF1 = i2; sF = j;
												break;
											}
										}
								if (iFF1 != -1 && sF != -1)
								{
									break;
								}
							}
						}
						else
						{
							int i2;
							// Otherwise the end is found in the first folder whose pen span (file
							// 1's first date to file 0's last date) contains DT_finish, on the
							// last record at or before it.
							for (i2 = 0; i2 < (int)myPen.arD.Length; i2++)
							{
								//Если нашли в данном файле (i_T+j) необходимую дату (гдето между ними)
								for (int j = 0; j < arFN.Length; j++)
									if (ar_iW[j][i2] >= 0)
										if (DT_finish >= myPen.arDT1[i2] && DT_finish <= myPen.arDT2[i2])
										{
											string path = arD[i2] + @"\" + arFN[j];
											if (File.Exists(path))
											{
												readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
												if (GetIndex(readStream, DT_finish, -1, ar_iW[j][i2], out iFF))
												{
													readStream.Close();
													iFF1 = i2;
													sF = j; break;
												}
												if (readStream != null) readStream.Close();
											}
										}
								if (iFF1 != -1 && sF != -1)
								{
									break;
								}
							}
							if (i2 >= myPen.arD.Length)
							{ myPen.ParentDevice.CopyValue = 100; return false; }
						}
						//Количество точек для итерации. Нужно для вычисления процента выполнения операции
						if ((DT_start == DateTime.MinValue || (DT_start >= myPen.StartTime))
							&& (DT_finish == DateTime.MinValue || (DT_finish <= myPen.EndTime)))
						{
							// When the range covers the whole archive, the byte estimate is
							// derived from PointCount.
							SearchSize = (long)((long)Math.Floor((Double)(PointCount / 8)) * L_page +
								(PointCount - (long)Math.Floor((Double)(PointCount / 8))) * L_rec);
						}
						else
						{
							if (iFF1 == iSS1)
							{
								// In the same folder and file the estimate is the end offset minus
								// the start offset; across the two files of one folder it is the
								// rest of the start file plus the end offset.
								if (sF == sS) SearchSize = iFF - iSS;
								else
								{
									SearchSize = 0;
									if (ar_iW[sS][iSS1] - iSS > 0) SearchSize = SearchSize + ar_iW[sS][iSS1] - iSS;
									SearchSize += iFF;
								}
							}
							else
							{
								SearchSize = 0;
								// Across folders the estimate adds the rest of the start file, the
								// end file up to iFF, and the newest offset of every other file
								// with data in between.
								for (int q = (int)iSS1; q <= iFF1; q++)
								{
									for (int w = 0; w < arFN.Length; w++)
									{
										if (q == iSS1 && w == sS && ar_iW[w][q] - iSS > 0)
											SearchSize = SearchSize + ar_iW[w][q] - iSS;
										if (q == iFF1 && w == sF)
											SearchSize = SearchSize + iFF;
										if (!(q == iSS1 && w == sS))
											if (!(q == iFF1 && w == sF))
												if (ar_iW[w][q] > 0)
													SearchSize = SearchSize + ar_iW[w][q];
									}
								}
							}
						}
						// The cursor is stored in fields so a later call with Next true can resume
						// from here.
						iDS = iSS1; iS = iSS; iT = sS;
					}
					// A MinValue upper value means there is no upper limit.
					if (Value_finish == double.MinValue) Value_finish = double.MaxValue;
					bool found = false;
					if (BreakFlag) return BreakFlag;
					byte[] arRec = new byte[L_rec];
					byte[] farr = new byte[4];
					int tt1;
					if (myPen.Name.Substring(0, 5) == "Канал") tt1 = 0;
					else tt1 = ChanCount;
					// The same name-to-slot mapping as GetBlock for pens, e.g. "Канал 1" reads
					// bytes 0..3 of each record.
					byte rc = (byte)(Convert.ToByte(myPen.Name.Substring(6, myPen.Name.Length - 6)) - 1 + tt1);
					while (found == false)
					{
						string path = myPen.arD[iDS] + @"\" + arFN[iT];
						if (File.Exists(path))
						{
							readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
							// iS is always a record start; each read takes 61 bytes from there.
							readStream.Seek(iS, SeekOrigin.Begin);
							// Ends this file after its cached newest-record offset.
							while (found == false && iS <= ar_iW[iT][iDS])
							{
								if (BreakFlag)
								{
									readStream.Close();
									return BreakFlag;
								}

								readStream.Read(arRec, 0, arRec.Length);

								DateTime DT = new DateTime(2000 + arRec[L_tshift + 3], arRec[L_tshift + 4], arRec[L_tshift + 5], arRec[L_tshift], arRec[L_tshift + 1], arRec[L_tshift + 2]);

								// Reverses the four value bytes exactly as GetBlock does before
								// reading them as a float.
								for (int j = 0; j < farr.Length; j++) farr[j] = arRec[rc * farr.Length + (farr.Length - 1 - j)];
								double val;
								fixed (byte* pb = farr)
								{ float* p = (float*)pb; val = *p; }

								// DT_finish only filters matches; when nothing matches, the scan
								// continues past it to the end of the archive.
								if (val >= Value_start && val <= Value_finish && (DT_finish == DateTime.MinValue || DT <= DT_finish))
								{
									byte r = 0x00;
									// r is 0 here, so only Err 0 accepts a match.
									if (r == Err && Err == 0 || r > 0 && Err == 1)
									{ PD.DT = DT; PD.Value = val; PD.Error = r; found = true; }
								}
								SearchCount++;
								// Bytes scanned are estimated as one page per eight records plus
								// 61 per leftover record, e.g. 20 records give 2*512 + 4*61 =
								// 1268, divided by SearchSize and cast to a byte percentage.
								if (SearchSize != 0) myPen.ParentDevice.CopyValue = (byte)Math.Round((Double)(100 * (Math.Floor((Double)SearchCount / 8) * L_page +
									(SearchCount
									- 8 * Math.Floor((Double)SearchCount / 8)) * L_rec) / SearchSize));
								// After slot 7 the offset skips the 24 padding bytes, and the
								// stream is re-seeked, because sequential reads would otherwise
								// continue into the padding.
								iS = iS + L_rec;
								if (((iS - Math.Floor((Double)iS / L_page) * L_page) / L_rec) >= 8)
								{
									iS = iS + (L_page - 8 * L_rec);
									readStream.Seek(iS, SeekOrigin.Begin);
								}
							}
							readStream.Close();

							// Files are visited within a folder as file 1 then file 0, then the
							// next folder's file 1, each new file starting at 1024. A start in
							// file 0 therefore goes on to the next folder.
							if (found == false)
							{
								//по кругу либо 0, 1, 2, ... max - INDEX_TABLE; 0, 2, 4, ... max - INDEX_TABLE; 1, 3, 5, ... max - INDEX_TABLE
								if (iT == 1) iT = 0;
								else
								{ iDS++; iT = 1; }
								iS = L_title;
								if (iDS == arD.Length)
								{
									break;
								}
							}
						}
						else
						{
							//по кругу либо 0, 1, 2, ... max - INDEX_TABLE; 0, 2, 4, ... max - INDEX_TABLE; 1, 3, 5, ... max - INDEX_TABLE
							if (iT == 1) iT = 0;
							else
							{ iDS++; iT = 1; }
							iS = L_title;
							if (iDS == arD.Length)
							{
								break;
							}
						}
					}
					// When the folders are exhausted, progress is set to 100 and found stays
					// false.
					if (!found) myPen.ParentDevice.CopyValue = 100;
					return found;
				}
				catch (Exception)
				{
					if (readStream != null) readStream.Close();
					return false;
				}
			}
		}

		/// <summary>
		/// Sums the sizes of the files directly in Name and in its immediate subfolders; deeper
		/// levels are not counted. A missing folder gives true with Size 0.
		/// </summary>
		public bool GetSize(out long Size)
		{
			lock (this)
			{
				Size = 0;
				try
				{
					string sn = Name;
					DirectoryInfo di = new DirectoryInfo(sn);
					if (!di.Exists) return true;
					FileInfo[] files = di.GetFiles();
					for (int i = 0; i < files.Length; i++)
						Size = Size + files[i].Length;
					DirectoryInfo[] idi = di.GetDirectories();
					foreach (DirectoryInfo d in idi)
					{
						files = d.GetFiles();
						for (int j = 0; j < files.Length; j++)
							Size = Size + files[j].Length;
					}
					return true;
				}
				catch (Exception)
				{
					return false;
				}
			}
		}

		public bool GetSize(string sName, bool Old, out long Size)
		{
			lock (this)
			{
				Size = 0;
				try
				{
					// Old selects sName either way, so only sName decides what is measured.
					string path; if (Old) path = sName; else path = sName;
					DirectoryInfo di = new DirectoryInfo(path);
					if (!di.Exists) return true;
					FileInfo[] files = di.GetFiles();
					for (int i = 0; i < files.Length; i++)
						Size = Size + files[i].Length;
					DirectoryInfo[] idi = di.GetDirectories();
					foreach (DirectoryInfo d in idi)
					{
						files = d.GetFiles();
						for (int j = 0; j < files.Length; j++)
							Size = Size + files[j].Length;
					}
					return true;
				}
				catch (Exception)
				{
					return false;
				}
			}
		}

		/// <summary>
		/// Finds a pen's first and last record dates. SetIndex at MinValue in mode 1 puts the
		/// cursor on the first record and a one-record GetBlock reads it; SetIndex at MaxValue in
		/// mode -1 puts it on the newest record. Failures leave MinValue, the result is always
		/// true, and the pen's cursor is moved.
		/// </summary>
		public bool GetPenDataTime(DBTree.Pen_Class myPen, out DateTime StartT, out DateTime EndT)
		{
			ArrayList arPenData = new ArrayList();
			StartT = DateTime.MinValue; EndT = DateTime.MinValue;
			if (!SetIndex(myPen, DateTime.MinValue, 1))
			{ }
			if (!GetBlock(myPen, 1, out arPenData))
			{ }
			if (arPenData.Count > 0) StartT = ((DB.PenData)arPenData[0]).DT;
			arPenData.Clear();
			if (!SetIndex(myPen, DateTime.MaxValue, -1))
			{ }
			if (!GetBlock(myPen, 1, out arPenData))
			{ }
			if (arPenData.Count > 0) EndT = ((DB.PenData)arPenData[0]).DT;
			return true;
		}

		/// <summary>
		/// Rebuilds every shared array from arD. For each file it finds the newest record and the
		/// first and last dates, drops folders with no data, orders the rest by earliest date, and
		/// then computes arDT0 and PointCount. DT_start and DT_finish become StartTime and EndTime.
		/// </summary>
		public bool SetInfo()
		{
			DateTime DT_start = DateTime.MinValue;
			DateTime DT_finish = DateTime.MinValue;
			lock (this)
			{
				FileStream readStream = null;
				try
				{
					string[] arD_t1;
					// arD is read here and replaced below, so a second call works on the already
					// filtered and ordered list.
					arD_t1 = arD;
					if (arD_t1.Length == 0) return false;

					DateTime[][] arDT1_t1 = new DateTime[arFN.Length][];
					DateTime[][] arDT2_t1 = new DateTime[arFN.Length][];
					long[][] ar_iW_t1 = new long[arFN.Length][];
					//Шаг 2 - Ищем минимальные и максимальные даты
					for (byte t = 0; t < arFN.Length; t++)
					{
						arDT1_t1[t] = new DateTime[arD_t1.Length];
						arDT2_t1[t] = new DateTime[arD_t1.Length];
						ar_iW_t1[t] = new long[arD_t1.Length];

						// The defaults mark "no data" with offset -1, first date MaxValue and last
						// date MinValue, so a skipped or short file never passes the date-range
						// tests elsewhere.
						for (int i = 0; i < arD_t1.Length; i++)
						{
							//Дабы запросы не отложились в Background, то будет сразу помечено что трубы просто нет
							ar_iW_t1[t][i] = -1;
							arDT1_t1[t][i] = DateTime.MaxValue;
							arDT2_t1[t][i] = DateTime.MinValue;
							//Корневой файл
							string path = arD_t1[i] + @"\" + arFN[t];

							//Если файл существует, то ищем Мин и Макс
							if (File.Exists(path))
							{
								// Files under 1536 bytes keep the defaults.
								readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
								//Согласно задания новая версия rmt файл не создает если нет хоть одной записи
								if (readStream != null && readStream.Length >= L_KS * L_page)
								{
									//Вычисляеи iF_max
									long iFF1;
									// The newest record offset comes from a full scan, which also
									// tolerates one backward jump in dates.
									if (GetIndex(readStream, out iFF1))
									{
										ar_iW_t1[t][i] = iFF1;
										// The first date is taken from the record at 1024 and the
										// last from the newest record; both replace the defaults
										// only when GetDT succeeds.
										DateTime DTf;
										//Вычислили первую по времени дату в файле (апять же не по идее)
										if (GetDT(readStream, L_title + L_tshift, out DTf))
										{
											if (DTf <= arDT1_t1[t][i])
											{
												arDT1_t1[t][i] = DTf;
											}
										}
										//Вычислили последнюю по времени дату в файле
										if (GetDT(readStream, iFF1 + L_tshift, out DTf))
										{
											if (DTf >= arDT2_t1[t][i])
											{
												arDT2_t1[t][i] = DTf;
											}
										}
									}
								}
								if (readStream != null) readStream.Close();
							}
						}
					}
					//Шаг 3 - Необходимо взять соответствующие файлы и разупорядочить их в в массиве согласно требуемой схемы 
					DateTime[] arDT1_t2 = new DateTime[arD_t1.Length]; //min
					//ищем минимальный из минимальных
					for (int i = 0; i < arD_t1.Length; i++)
					{
						// The folder's sort key is the earlier of its two files' first dates.
						if (arDT1_t1[0][i] <= arDT1_t1[1][i]) arDT1_t2[i] = arDT1_t1[0][i];
						else arDT1_t2[i] = arDT1_t1[1][i];
					}
					ArrayList arDTMin = new ArrayList();
					ArrayList arDTIndexMin = new ArrayList();
					ArrayList arDTIndexTable = new ArrayList();
					long min_index = -1;
					DT_start = DateTime.MaxValue;
					//Сперва добаляем в очередь каталоги которые содержатдаты из малых файлов (если такие есть)
					for (int i = 0; i < arD_t1.Length; i++)
					{
						// arDTMin only counts folders with data. DT_start is the minimum of the
						// folder keys, where an empty folder's MaxValue cannot win unless every
						// folder is empty, and DT_finish is the largest last date.
						if (ar_iW_t1[0][i] != -1 || ar_iW_t1[1][i] != -1) arDTMin.Add(arDT1_t2[i]);
						if (arDT1_t2[i] < DT_start) DT_start = arDT1_t2[i];
						if (arDT2_t1[0][i] > arDT2_t1[1][i]) { if (arDT2_t1[0][i] > DT_finish) DT_finish = arDT2_t1[0][i]; }
						else if (arDT2_t1[1][i] > DT_finish) DT_finish = arDT2_t1[1][i];
					}
					//Далее добавляем остальные в порядке очередности
					while (arDTIndexMin.Count < arDTMin.Count)
					{
						//Найдем првый по очереди каталог
						DateTime arDT = DateTime.MaxValue;
						// Selection sort: each pass picks the not-yet-taken folder with data and
						// the smallest key, and arDTIndexTable holds taken indices as strings for
						// IndexOf. The strict < keeps the lower original index first on ties.
						for (int i = 0; i < arDT1_t2.Length; i++)
							if (ar_iW_t1[0][i] != -1 || ar_iW_t1[1][i] != -1)
								if (arDTIndexTable.IndexOf(Convert.ToString(i)) == -1)
									if (arDT1_t2[i] < arDT)
									{ arDT = arDT1_t2[i]; min_index = i; }//Если не уже не добавлен и при этом дата меньше гипотезы
						if (min_index != -1) //Если нашлась ближайщая
						{
							arDTIndexMin.Add(min_index); arDTIndexTable.Add(Convert.ToString(min_index));
						}
					}
					arDTMin.Clear(); arDTMin.TrimToSize();
					arDTIndexTable.Clear(); arDTIndexTable.TrimToSize();
					//Созд  фиктивных массивов, обеспечивающих доступный и очевидный интерфейс
					arD = new string[arDTIndexMin.Count];
					// The rebuilt arrays contain only folders with data, in date order, so every
					// folder index used elsewhere refers to this order.
					arDT1 = new DateTime[arFN.Length][];
					arDT2 = new DateTime[arFN.Length][];
					ar_iW = new long[arFN.Length][];

					for (byte t = 0; t < arFN.Length; t++)
					{
						arDT1[t] = new DateTime[arDTIndexMin.Count];
						arDT2[t] = new DateTime[arDTIndexMin.Count];
						ar_iW[t] = new long[arDTIndexMin.Count];

						for (int j = 0; j < arDTIndexMin.Count; j++)
						{
							//Стартовый каталог = первому найденному, который обязательно содержит большие файлы
							if (t == 0) arD[j] = arD_t1[(long)arDTIndexMin[j]];
							//Перепись разупорядоченных дат и индексов и числа итераций в массив
							arDT1[t][j] = arDT1_t1[t][(long)arDTIndexMin[j]];
							arDT2[t][j] = arDT2_t1[t][(long)arDTIndexMin[j]];
							ar_iW[t][j] = ar_iW_t1[t][(long)arDTIndexMin[j]];
						}
					}
					// The per-file ar_iR values are reset to -1 for every file.
					ar_iR = new long[arFN.Length];
					for (long t = 0; t < arFN.Length; t++) ar_iR[t] = -1;
					StartTime = DT_start;
					EndTime = DT_finish;

					//Подсчет количества точек
					long PointCount_local = 0;
					long PointSizeCount = 0;
					long NewFileSize = 0;
					long PointByteOffset = 0;
					//Сбрасываем минимальные даты между файлами
					this.arDT0 = new DateTime[this.arD.Length];
					// DT carries the newest date of the previous folder, MinValue before the first
					// folder; each folder's records up to that date are left out of PointCount,
					// and arDT0 records the cut.
					DateTime DT = DateTime.MinValue;

					for (long i = 0; i < this.arD.Length; i++)
					{
						this.arDT0[i] = DateTime.MaxValue;
						for (byte t = 0; t < arFN.Length; t++)
							if (ar_iW[t][i] != -1)
							{
								switch (t)
								{
									case 0:
										{
											string path = this.arD[i] + @"\" + arFN[t];
											// File 0 counts from the first record at or after DT
											// to its newest record, e.g. 1024 to 1658 is 634
											// bytes, giving 1*8 + 122/61 + 1 = 11 records.
											if (File.Exists(path) && DT < arDT2[t][i])
											{
												readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
												if (GetIndex(readStream, DT, 1, ar_iW[t][i], out PointByteOffset))
												{
													PointSizeCount = ar_iW[t][i];
													// An offset equal to the file length means every
													// record of the file is at or before DT.
													if (PointSizeCount != -1 && PointByteOffset != -1 && PointByteOffset != readStream.Length)
													{
														NewFileSize = (long)((Math.Floor((double)((PointSizeCount - PointByteOffset) / L_page)) * 8) + Math.Floor((Double)(PointSizeCount - PointByteOffset - Math.Floor((Double)((PointSizeCount - PointByteOffset) / L_page)) * L_page) / L_rec) + 1);
														if (NewFileSize > 0) PointCount_local = PointCount_local + NewFileSize;
														//Устанавливаем индекс минимальной даты между файлов в i-й набор (корневой каталог)
														if (DT < arDT0[i]) this.arDT0[i] = DT;
													}
												}
												readStream.Close();
											}
											break;
										}
									case 1:
										{
											string path = this.arD[i] + @"\" + arFN[t];
											if (File.Exists(path) && DT < arDT2[t][i])
											{
												readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
												if (readStream != null)
												{
													// File 1 counts up to two segments so records
													// overlapping file 0 are not counted twice: the part
													// before file 0's first date when file 1 starts
													// earlier, and the part after file 0's last date
													// when file 1 ends later.
													if (arDT1[1][i] < arDT1[0][i] && GetIndex(readStream, arDT1[0][i], -1, ar_iW[t][i], out PointSizeCount) && GetIndex(readStream, DT, 1, ar_iW[t][i], out PointByteOffset)
														&& PointSizeCount != -1 && PointByteOffset != -1 && PointByteOffset != readStream.Length)
													{
														NewFileSize = (long)((Math.Floor((double)((PointSizeCount - PointByteOffset) / L_page)) * 8) + Math.Floor((Double)(PointSizeCount - PointByteOffset - Math.Floor((Double)((PointSizeCount - PointByteOffset) / L_page)) * L_page) / L_rec) + 1);
														if (NewFileSize > 0) PointCount_local = PointCount_local + NewFileSize;
														if (DT < arDT0[i]) this.arDT0[i] = DT;
													}
													if (arDT2[1][i] > arDT2[0][i] && ar_iW[0][i] != -1 && GetIndex(readStream, arDT2[0][i], 1, ar_iW[t][i], out PointByteOffset) && GetIndex(readStream, DateTime.MaxValue, -1, ar_iW[t][i], out PointSizeCount)
														&& PointByteOffset != -1 && PointSizeCount != -1 && PointSizeCount != readStream.Length)
													{
														NewFileSize = (long)((Math.Floor((double)((PointSizeCount - PointByteOffset) / L_page)) * 8) + Math.Floor((Double)(PointSizeCount - PointByteOffset - Math.Floor((Double)((PointSizeCount - PointByteOffset) / L_page)) * L_page) / L_rec) + 1);
														if (NewFileSize > 0) PointCount_local = PointCount_local + NewFileSize;
														if (DT < arDT0[i]) this.arDT0[i] = DT;
													}
													readStream.Close();
												}
											}
											break;
										}
								}
							}
						// This folder's newest date becomes the cut for the next folder.
						if (arDT2[0][i] > arDT2[1][i])
							DT = arDT2[0][i];
						else
							DT = arDT2[1][i];
					}
					PointCount = PointCount_local;
					return true;
				}
				catch (Exception)
				{
					if (readStream != null) readStream.Close();
					return false;
				}
			}
		}

		/// <summary>
		/// Counts records dated between DTmin and DTmax with the same per-file segments and arDT0
		/// cuts as SetInfo. Returns 0 when DTmax is before DTmin or when anything throws.
		/// </summary>
		public uint GetPointCount(DBTree.Pen_Class myPen, DateTime DTmin, DateTime DTmax)
		{
			FileStream readStream = null;
			lock (this)
			{
				if (DTmax < DTmin) return 0;
				//Количество точек похоже считается верно
				long PointCount_local = 0;
				long NewFileSize = 0;
				long PointByteOffset1 = 0;
				long PointByteOffset2 = 0;
				DateTime DTc;
				try
				{
					// The folder count is taken from the pen's offset array, which AddArhive set
					// to file 0's row of ar_iW.
					for (int i = 0; i < myPen.ar_iW.Length; i++)
						for (int j = 0; j < arFN.Length; j++)
							if (ar_iW[j][i] >= 0)
							{
								// A file is considered only when its range overlaps (DTmin, DTmax)
								// strictly.
								if (arDT1[j][i] < DTmax && arDT2[j][i] > DTmin)
								{
									switch (j)
									{
										case 0:
											{
												string path = arD[i] + @"\" + arFN[j];
												if (File.Exists(path))
												{
													readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
													if (readStream != null)
													{
														//DT попадает на границу интервала
														if (DTmin < arDT0[i]) DTc = arDT0[i]; else DTc = DTmin;
														// For file 0 the lower bound is the later of DTmin
														// and arDT0. The upper bound is the last record at
														// or before DTmax, or the newest record when DTmax
														// is at or past the file's end.
														if (GetIndex(readStream, DTc, 1, ar_iW[j][i], out PointByteOffset1))
														{
															if (DTmax < arDT2[j][i])
															{
																if (!GetIndex(readStream, DTmax, -1, ar_iW[j][i], out PointByteOffset2))
																{
																	PointByteOffset2 = -1;
																}
															}
															else
															{
																PointByteOffset2 = ar_iW[j][i];
															}
															if (PointByteOffset2 != -1 && PointByteOffset1 != -1 && PointByteOffset1 != readStream.Length)
															{
																NewFileSize = PointByteOffset2 - PointByteOffset1;
																NewFileSize = (long)((Math.Floor((double)(NewFileSize / L_page)) * 8) + Math.Floor((Double)(NewFileSize - Math.Floor((Double)(NewFileSize / L_page)) * L_page) / L_rec) + 1);
																if (NewFileSize > 0) PointCount_local = PointCount_local + NewFileSize;
															}
														}
														readStream.Close();
													}
												}
												break;
											}
										case 1:
											{
												string path = arD[i] + @"\" + arFN[j];
												if (File.Exists(path))
												{
													readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
													if (readStream != null)
													{
														PointByteOffset1 = 0;
														PointByteOffset2 = 0;
														// First segment of file 1: from the later of DTmin
														// and arDT0 up to the earlier of DTmax and file 0's
														// first date.
														if (arDT1[1][i] < arDT1[0][i] && arDT0[i] < arDT1[0][i] && DTmin < arDT1[0][i])
														{
															//DT попадает на границу интервала
															if (DTmin > arDT0[i]) DTc = DTmin; else DTc = arDT0[i];
															if (GetIndex(readStream, DTc, 1, ar_iW[j][i], out PointByteOffset1))
															{ }
															else
															{
																// A failed lookup falls back to 1024, and only a
																// positive span between the two offsets is counted.
																PointByteOffset1 = L_title;
															}
															if (DTmax < arDT1[0][i]) DTc = DTmax; else DTc = arDT1[0][i];
															if (GetIndex(readStream, DTc, -1, ar_iW[j][i], out PointByteOffset2))
															{ }
															else
															{
																PointByteOffset2 = L_title;
															}
															if (PointByteOffset1 > 0 && PointByteOffset2 > 0)
															{
																NewFileSize = PointByteOffset2 - PointByteOffset1;
																if (NewFileSize > 0)
																{
																	NewFileSize = (long)((Math.Floor((double)(NewFileSize / L_page)) * 8) + Math.Floor((Double)(NewFileSize - Math.Floor((Double)(NewFileSize / L_page)) * L_page) / L_rec) + 1);
																	if (NewFileSize > 0) PointCount_local = PointCount_local + NewFileSize;
																}
															}
														}
														// Second segment of file 1: from file 0's end (or
														// arDT0 or DTmin when later) to the earlier of DTmax
														// and file 1's end. It applies only when file 0's
														// newest record lies beyond offset 1024.
														if (arDT2[0][i] < arDT2[1][i] && arDT0[i] < arDT2[1][i] && DTmax > arDT2[0][i] && ar_iW[0][i] > L_title)
														{
															//DT попадает на границу интервала
															if (arDT0[i] <= arDT2[0][i]) DTc = arDT2[0][i]; else DTc = arDT0[i];
															if (DTmin > DTc) DTc = DTmin;
															if (GetIndex(readStream, DTc, 1, ar_iW[j][i], out PointByteOffset1))
															{ }
															else
															{
																PointByteOffset1 = L_title;
															}
															if (DTmax <= arDT2[1][i]) DTc = DTmax; else DTc = arDT2[1][i];
															if (GetIndex(readStream, DTc, -1, ar_iW[j][i], out PointByteOffset2))
															{ }
															else
															{
																PointByteOffset2 = L_title;
															}
															if (PointByteOffset1 > 0 && PointByteOffset2 > 0)
															{
																NewFileSize = PointByteOffset2 - PointByteOffset1;
																if (NewFileSize > 0)
																{
																	NewFileSize = (long)((Math.Floor((double)(NewFileSize / L_page)) * 8) + Math.Floor((Double)(NewFileSize - Math.Floor((Double)(NewFileSize / L_page)) * L_page) / L_rec) + 1);
																	if (NewFileSize > 0) PointCount_local = PointCount_local + NewFileSize;
																}
															}
														}
														readStream.Close();
													}
												}
												break;
											}
									}
								}
							}
					// The long total is cast to uint for the return value.
					return (uint)PointCount_local;
				}
				catch (Exception)
				{
					if (readStream != null) readStream.Close();
					return 0;
				}
			}
		}

		/// <summary>
		/// Compares the 6-byte timestamp at offset k with DT: r is 1 when the stored date is later
		/// and 2 when DT is later. The caller must pass an offset that already includes L_tshift.
		/// </summary>
		private bool CheckDT(FileStream readStream, long k, DateTime DT, out byte r)
		{
			//output:     0 - ndt=dt
			//            1 - ndt<dt
			//            2 - ndt>dt

			byte[] arDT;
			lock (this)
			{
				r = 0;
				try
				{
					readStream.Seek(k, SeekOrigin.Begin);
					arDT = new byte[6];
					readStream.Read(arDT, 0, arDT.Length);

					// Year down to minute are compared only while r is still 0; the seconds
					// comparison is applied without that guard.
					if (2000 + arDT[3] != DT.Year) r = (byte)(Convert.ToByte(DT.Year > 2000 + arDT[3]) + 1);
					if (arDT[4] != DT.Month && r == 0) r = (byte)(Convert.ToByte(DT.Month > arDT[4]) + 1);
					if (arDT[5] != DT.Day && r == 0) r = (byte)(Convert.ToByte(DT.Day > arDT[5]) + 1);
					if (arDT[0] != DT.Hour && r == 0) r = (byte)(Convert.ToByte(DT.Hour > arDT[0]) + 1);
					if (arDT[1] != DT.Minute && r == 0) r = (byte)(Convert.ToByte(DT.Minute > arDT[1]) + 1);
					if (arDT[2] != DT.Second) r = (byte)(Convert.ToByte(DT.Second > arDT[2]) + 1);
					return true;
				}
				catch (Exception)
				{ return false; }
			}
		}

		/// <summary>
		/// Checks one page: the sum of its 488 record bytes must equal the 24-bit value in bytes
		/// 509..511, e.g. a sum of 70000 (0x011170) matches page[511] 0x01, page[510] 0x11 and
		/// page[509] 0x70. Returns true when the read succeeded and leaves the match result in CS.
		/// </summary>
		private bool GetCS(FileStream readStream, long k, out bool CS)
		{
			long summ, trans; byte[] page;
			lock (this)
			{
				CS = false;
				try
				{
					summ = 0;
					readStream.Seek(k, SeekOrigin.Begin);
					page = new byte[L_page];
					readStream.Read(page, 0, page.Length);
					for (long j = 0; j < 8; j++)
						for (long i = 0; i < L_rec; i++)
							summ += page[L_rec * j + i];
					// Bytes past the end of a short file stay 0 in the buffer, so they add nothing
					// to either side of the comparison.
					trans = page[511] * 256 * 256 + page[510] * 256 + page[509];
					if (summ == trans) CS = true;
					return true;
				}
				catch (Exception)
				{ return false; }
			}
		}
	}
}
