/*
 * Reads a device archive kept as a DB folder of subdirectories, each holding fixed-length binary
 * record files and text settings files. Pen files (.pen) use 15-byte records; setting, trend,
 * event and relay files (.ust, .trd, .evt, .rel) use 7-byte records. AddArhive scans the tree,
 * builds the device's pens, settings, trends, events and relays, and runs SetInfo on each. SetInfo
 * stores per-directory time ranges and the ar_iW offsets, ordered by each directory's first
 * timestamp. SetIndex or GetIndex then bisect one file by time, and GetBlock reads records onward
 * or backward from the chosen offset, crossing file ends and directories. Search scans pen records
 * for a value and code match, and most methods lock the instance and poll BreakFlag.
 */
using System;
using System.IO;
using System.Collections;
using DBTree;

namespace DB_RMT59
{
	/// <summary>
	/// Summary description for arhRMT59.
	/// </summary>
	internal partial class arhRMT59
	{
		#region Private Fields
		/// <summary>
		/// Names of the text files looked up in each archive directory. SetInfo reads filenamePen
		/// with the first ReadSets overload, filenameUst with the setting overload and
		/// filenameTrend with the trend overload, searching from the directory with the latest
		/// first timestamp backward and stopping at the first file that holds the wanted entry.
		/// </summary>
		const string filenamePen="pen.txt";
		const string filenameUst="ust.txt";
		const string filenameTrend="trend.txt";
		/// <summary>
		/// Extensions of the binary record files. AddArhive and SetIndex look for .pen, .evt and
		/// .rel files directly in each dated directory, and for .ust and .trd files in a subfolder
		/// named after their pen, so a setting file has the path directory\pen\setting.ust.
		/// </summary>
		const string fileextPen=".pen";
		const string fileextUst=".ust";
		const string fileextTrend=".trd";
		const string fileextEvent=".evt";
		const string fileextRele=".rel";
		/// <summary>
		/// Byte length of one .pen record. As GetBlock and Search decode it, bytes 0 to 5 hold the
		/// time, bytes 6 to 9 a float and byte 14 a code. Every offset computed for pen files moves
		/// in steps of this size, so offsets stay on record starts.
		/// </summary>
		const byte	 L_pen=15;
		/// <summary>
		/// Byte length of one .ust, .trd, .evt or .rel record: the same six time bytes as a pen
		/// record, then one value byte that GetBlock turns into a boolean.
		/// </summary>
		const byte   L_set=7;
        /// <summary>
        /// Subdirectories of the DB folder, sorted by name in AddArhive. Every SetInfo overload
        /// walks this array and then builds its own list in time order. It has no value until
        /// AddArhive has found at least one subdirectory, so SetInfo called before that throws
        /// inside its try block and returns false.
        /// </summary>
        private string[] arD;
		#endregion
		#region Public Fields
		/// <summary>
		/// Path of the DB folder, set by AddArhive even when it goes on to return null. SetInfo
		/// checks that it exists, GetSize sums it, and the pen GetIndex overload opens a file
		/// directly inside it.
		/// </summary>
		public string Name="";
		/// <summary>
		/// Polled between reads by most methods here. When set, they stop early and usually return
		/// the flag's own value, true, so a true result from SetIndex, GetIndex, GetBlock, ReadSets
		/// or Search can also mean the work was cut short.
		/// </summary>
		public bool BreakFlag=false;
		public bool AbortFlag=false;
		public bool StopCopy=false;
		/// <summary>
		/// Bytes the current Search expects to scan, set when a new search starts. It is the
		/// denominator of the progress value written to CopyValue, and zero skips that update.
		/// </summary>
		public long SearchSize=0;
		/// <summary>
		/// Pen records read by Search since the last new search, reset when Next is false and used
		/// with SearchSize for progress.
		/// </summary>
		private long SearchCount=0;
		#endregion
		#region Конструктор
		public arhRMT59(){}
		#endregion
		#region Методы

        /// <summary>
        /// Builds a device from SelectedPath\DB, or returns null when that folder is missing, has
        /// no subdirectories, holds no .pen, .evt or .rel file in any of them, or any step throws.
        /// File names are gathered across all subdirectories without duplicates and sorted. Each
        /// pen also collects its setting and trend names, and every pen, event and relay gets a
        /// SetInfo pass before the device is returned.
        /// </summary>
        public Device_Variables AddArhive(string SelectedPath)
        {
            int slash = 0;
            int dot = 0;
            // Name keeps the DB folder path for SetInfo and GetSize; it is assigned before any
            // check, so it changes even when the method then returns null.
            string dbPath = SelectedPath + "\\DB";
            Name = dbPath;
            try
            {
                if (!Directory.Exists(dbPath))
                    return null;
                // arD is replaced on every call, so the lists built by earlier SetInfo calls point
                // to directories from the previous scan.
                arD = Directory.GetDirectories(dbPath);
                if (arD.Length == 0)
                    return null;
                // Sorting by path gives a stable order for the name collection below; SetInfo
                // later builds each item's own list ordered by first timestamp instead.
                Array.Sort(arD);
                ArrayList penNames = new ArrayList();
                string[] arPens;
                ArrayList eventNames = new ArrayList();
                string[] arEvts;
                ArrayList relayNames = new ArrayList();
                string[] arRels;
                for (int i = 0; i < arD.Length; i++)
                {
                    // For each file the part between the last backslash and the last dot is kept
                    // as the name. Example: ...\DB\D1\P01.pen gives P01, and a P01.pen in another
                    // directory adds nothing new.
                    arPens = Directory.GetFiles(arD[i], "*" + fileextPen);
                    foreach (string arPenPath in arPens)
                    {
                        string arPen = arPenPath;
                        slash = arPen.LastIndexOf("\\");
                        dot = arPen.LastIndexOf(".");
                        if (arPen.Length > slash + 1)
                            arPen = arPen.Substring(slash + 1, dot - slash - 1);
                        // ArrayList.IndexOf is a linear scan, so the list stays free of duplicates
                        // at a cost that grows with the square of the name count.
                        if (penNames.IndexOf(arPen) == -1)
                            penNames.Add(arPen);
                    }
                    arEvts = Directory.GetFiles(arD[i], "*" + fileextEvent);
                    foreach (string arEvtPath in arEvts)
                    {
                        string arEvt = arEvtPath;
                        slash = arEvt.LastIndexOf("\\");
                        dot = arEvt.LastIndexOf(".");
                        if (arEvt.Length > slash + 1)
                            arEvt = arEvt.Substring(slash + 1, dot - slash - 1);
                        if (eventNames.IndexOf(arEvt) == -1)
                            eventNames.Add(arEvt);
                    }
                    arRels = Directory.GetFiles(arD[i], "*" + fileextRele);
                    foreach (string arRelPath in arRels)
                    {
                        string arRel = arRelPath;
                        slash = arRel.LastIndexOf("\\");
                        dot = arRel.LastIndexOf(".");
                        if (arRel.Length > slash + 1)
                            arRel = arRel.Substring(slash + 1, dot - slash - 1);
                        if (relayNames.IndexOf(arRel) == -1)
                            relayNames.Add(arRel);
                    }
                }
                penNames.Sort();
                eventNames.Sort();
                relayNames.Sort();
                // The archive is accepted when at least one of the three lists has a name, so a
                // device may have pens only, events only or relays only.
                if (penNames.Count == 0 && eventNames.Count == 0 && relayNames.Count == 0)
                    return null;
                // The device name is built from the last two folder names of SelectedPath.
                // Example: C:\Arc\Plant\Unit1 gives dirName Unit1, parentName Plant and the name
                // "Plant - Unit1". A path with no backslash makes Substring(0, -1) throw, which
                // ends in the catch and returns null.
                Device_Variables device = new Device_Variables("");
                string dirName = "";
                string parentName = "";
                slash = SelectedPath.LastIndexOf("\\");
                if (Name.Length > slash + 1)
                    dirName = SelectedPath.Substring(slash + 1);
                parentName = SelectedPath.Substring(0, slash);
                slash = parentName.LastIndexOf("\\");
                if (parentName.Length > slash + 1)
                    parentName = parentName.Substring(slash + 1);
                device.Name = parentName + " - " + dirName;
                string pathdirpen = "";
                string[] arUst;
                string[] arTrd;
                // setNames and pentrend are shared by all pens and cleared after each pen, so
                // every pen receives only the names found under its own subfolder.
                ArrayList setNames = new ArrayList();
                ArrayList pentrend = new ArrayList();
                foreach (string pen in penNames)
                {
                    // AddPen, AddUst and AddTrend must all run before SetInfo(pCl), because
                    // SetInfo walks the pen's Ust and Trend lists to read their parameters and to
                    // build their per-directory offset arrays.
                    Pen_Class pCl = device.AddPen(pen);
                    for (int i = 0; i < arD.Length; i++)
                    {
                        pathdirpen = arD[i] + "\\" + pen;
                        // A directory without a subfolder for this pen is skipped, so a pen may
                        // have settings or trends in only some directories; the union over all
                        // directories is added.
                        if (Directory.Exists(pathdirpen))
                        {
                            arUst = Directory.GetFiles(pathdirpen, "*" + fileextUst);
                            foreach (string ustPath in arUst)
                            {
                                string setName = ustPath;
                                slash = setName.LastIndexOf("\\");
                                dot = setName.LastIndexOf(".");
                                if (setName.Length > slash + 1)
                                    setName = setName.Substring(slash + 1, dot - slash - 1);
                                if (setNames.IndexOf(setName) == -1)
                                    setNames.Add(setName);
                            }
                            arTrd = Directory.GetFiles(pathdirpen, "*" + fileextTrend);
                            foreach (string trdPath in arTrd)
                            {
                                string trendName = trdPath;
                                slash = trendName.LastIndexOf("\\");
                                dot = trendName.LastIndexOf(".");
                                if (trendName.Length > slash + 1)
                                    trendName = trendName.Substring(slash + 1, dot - slash - 1);
                                if (pentrend.IndexOf(trendName) == -1)
                                    pentrend.Add(trendName);
                            }
                        }
                    }
                    // Settings and trends are added in sorted name order, matching the order of
                    // the pen names themselves.
                    setNames.Sort();
                    pentrend.Sort();
                    foreach (string setName in setNames)
                        pCl.AddUst(setName);
                    foreach (string trendName in pentrend)
                        pCl.AddTrend(trendName);
                    setNames.Clear();
                    pentrend.Clear();
                    // The result of SetInfo is not checked; a pen whose files cannot be read is
                    // still part of the device with whatever SetInfo left in it.
                    SetInfo(pCl);
                }
                // Events and relays have no subfolder of their own; SetInfo reads their .evt and
                // .rel files from each directory directly.
                Event_Class evt = null;
                foreach (string eventName in eventNames)
                {
                    evt = device.AddEvent(eventName);
                    SetInfo(evt);
                }
                Relay_Class rele = null;
                foreach (string relayName in relayNames)
                {
                    rele = device.AddRelay(relayName);
                    SetInfo(rele);
                }
                return device;
            }
            catch (Exception)
            {
                // Any exception, from the file system or from a substring call, discards the
                // partly built device and returns null.
                return null;
            }
        }

		/// <summary>
		/// Установить тот (ближайший) индекс booking файла, к DT_index, где линейные данные, а не intg/event/fail или отсутствие данных.
		/// </summary>
		/// <param name="myPen">Данные, содержащие имя файла и DT_index</param>
		/// <param name="DT_index">Время, к которому нужно позиционированность</param>
		/// <param name="IndexType">Тип индекса : -1 - ближний индекс налева, 0 - ближний индекс направо, > 0 - соответствующий индекс</param>
		/// <returns></returns>
        public bool SetIndex(Pen_Class myPen, DateTime DT_index, int IndexType)
        {
            // Positions a pen on the record nearest DT_index. It picks a directory, then bisects
            // that directory's .pen file, and stores the byte offset in iR, the directory index in
            // iD and the directory's ar_iW value in iW. IndexType -1 asks for the record at or
            // before DT_index, 1 for the record at or after it, and 0 for an exact time only. The
            // result is false on a bad IndexType, no usable directory, a missing file, a failed
            // read or an exception, and true when BreakFlag is already set.
            if (BreakFlag)
                return BreakFlag;
            // The lock is on the instance and is taken again by nested calls such as GetIndex
            // inside SetInfo; Monitor locks can be re-entered by the same thread, so those calls
            // do not block.
            lock (this)
            {
                FileStream readStream = null;
                try
                {
                    // Values outside -1 to 1 are rejected before anything is opened or changed on
                    // the pen.
                    if (IndexType < -1 || IndexType > 1)
                        return false;
                    // Directory choice uses arDT1 and arDT2, the first and last timestamps that
                    // SetInfo found per directory, and skips entries whose ar_iW is -1.
                    int dir = -1;
                    switch (IndexType)
                    {
                        // Keeps overwriting dir, so it ends on the last directory that starts at
                        // or before DT_index; because SetInfo orders directories by first
                        // timestamp, that is the latest one. Example: first times 1, 6 and 10 with
                        // DT_index 7 give dir 1.
                        case -1:
                            {
                                for (int i = 0; i < myPen.ar_iW.Length; i++)
                                    if (myPen.ar_iW[i] != -1L && DT_index >= myPen.arDT1[i])
                                        dir = i;
                                break;
                            }
                        // Takes the first directory whose range contains DT_index and stops. A
                        // time falling in a gap between two directories finds none, and the method
                        // returns false.
                        case 0:
                            {
                                for (int j = 0; j < myPen.ar_iW.Length; j++)
                                    if (myPen.ar_iW[j] != -1L && DT_index >= myPen.arDT1[j] && DT_index <= myPen.arDT2[j])
                                    {
                                        dir = j;
                                        break;
                                    }
                                break;
                            }
                        // Walking backward and overwriting dir leaves the lowest index whose last
                        // timestamp is at or after DT_index. Example: ranges 1–5, 6–9 and 10–12
                        // with DT_index 7 give dir 1, and DT_index 13 finds none.
                        case 1:
                            {
                                for (int k = myPen.ar_iW.Length - 1; k >= 0; k--)
                                    if (myPen.ar_iW[k] != -1L && DT_index <= myPen.arDT2[k])
                                        dir = k;
                                break;
                            }
                    }
                    if (dir == -1)
                        return false;
                    // The pen file sits directly in the chosen directory as name.pen.
                    string path = myPen.arD[dir] + "\\" + myPen.Name + fileextPen;
                    if (!File.Exists(path))
                        return false;
                    readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                    if (readStream == null)
                        return false;
                    if (BreakFlag)
                    {
                        readStream.Close();
                        return false;
                    }
                    // low and high bound the byte range to bisect, first the whole file. iW is
                    // copied from ar_iW so the search respects the offset SetInfo found in this
                    // file.
                    long low = 0L;
                    long high = readStream.Length;
                    myPen.iW = myPen.ar_iW[dir];
                    long iW = myPen.iW;
                    // The checks against the file's parts run only when at least two whole records
                    // lie before iW. Example: iW = 30 gives 30 - 15 - 0 = 15, so they run; iW = 15
                    // gives 0, and the whole file is bisected instead.
                    if (iW - L_pen - low >= L_pen)
                    {
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        // DT_first is the record at offset 0 and DT_last the record just before
                        // iW, the two ends of the part of the file that starts at offset 0.
                        if (!GetDT(readStream, low, out DateTime DT_first))
                        {
                            readStream.Close();
                            return false;
                        }
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        if (!GetDT(readStream, iW - L_pen, out DateTime DT_last))
                        {
                            readStream.Close();
                            return false;
                        }
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        // A time later than the record before iW is answered without bisection: -1
                        // takes that record, 1 takes the offset iW itself, and 0 fails.
                        if (DT_index > DT_last)
                        {
                            bool result = true;
                            switch (IndexType)
                            {
                                case -1:
                                    myPen.iR = iW - L_pen;
                                    break;
                                case 0:
                                    result = false;
                                    break;
                                default:
                                    myPen.iR = iW;
                                    break;
                            }
                            readStream.Close();
                            myPen.iD = dir;
                            return result;
                        }
                        // When DT_index is earlier than the record at offset 0 and at least one
                        // whole record lies from iW to the end, that tail is checked as a second
                        // part, from its first record at iW to its last at high - L_pen.
                        if (DT_index < DT_first && high - iW >= L_pen)
                        {
                            if (BreakFlag)
                            {
                                readStream.Close();
                                return BreakFlag;
                            }
                            if (!GetDT(readStream, iW, out DT_first))
                            {
                                readStream.Close();
                                return false;
                            }
                            if (BreakFlag)
                            {
                                readStream.Close();
                                return BreakFlag;
                            }
                            if (!GetDT(readStream, high - L_pen, out DT_last))
                            {
                                readStream.Close();
                                return false;
                            }
                            if (BreakFlag)
                            {
                                readStream.Close();
                                return BreakFlag;
                            }
                            // Earlier than the first record of the tail as well: -1 has nothing
                            // before it and stores -1, 1 takes the record at iW.
                            if (DT_index < DT_first)
                            {
                                bool result = true;
                                switch (IndexType)
                                {
                                    case -1:
                                        myPen.iR = -1L;
                                        break;
                                    case 0:
                                        result = false;
                                        break;
                                    default:
                                        myPen.iR = iW;
                                        break;
                                }
                                readStream.Close();
                                myPen.iD = dir;
                                return result;
                            }
                            // Later than the tail's last record but earlier than the record at
                            // offset 0: -1 takes the tail's last record and 1 takes offset 0, the
                            // next record in file order.
                            if (DT_index > DT_last)
                            {
                                bool result = true;
                                switch (IndexType)
                                {
                                    case -1:
                                        myPen.iR = high - L_pen;
                                        break;
                                    case 0:
                                        result = false;
                                        break;
                                    default:
                                        myPen.iR = low;
                                        break;
                                }
                                readStream.Close();
                                myPen.iD = dir;
                                return result;
                            }
                            // DT_index lies inside the tail, so the bisection below is limited to
                            // the bytes from iW to the file end.
                            low = iW;
                        }
                        else
                        {
                            // Reached when DT_index is not earlier than the record at offset 0, or
                            // no whole record follows iW. -1 stores -1, 1 stores offset 0 and 0
                            // fails, all without bisection.
                            bool result = true;
                            switch (IndexType)
                            {
                                case -1:
                                    myPen.iR = -1L;
                                    break;
                                case 0:
                                    result = false;
                                    break;
                                default:
                                    myPen.iR = 0L;
                                    break;
                            }
                            readStream.Close();
                            myPen.iD = dir;
                            return result;
                        }
                        if (low != iW)
                            high = iW;
                    }
                    // The first probe is the last whole record of the range. When the range is not
                    // a whole number of records, the half-record step used in the loop is added.
                    // Example: a 150-byte range gives a first probe at 135.
                    double span = high - low;
                    long probe = high - L_pen;
                    if (Math.Floor(span / L_pen) != span / L_pen)
                        probe += (int)Math.Floor(L_pen / 2d) + 1;
                    // cmp starts at 1 so the loop body runs at least once; code is filled by each
                    // GetDT call.
                    byte cmp = 1;
                    byte code = 0;
                    while (cmp != 0)
                    {
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        // This GetDT overload takes the record length and returns the probed
                        // record's time together with a code that the switch below compares with
                        // 190 and 191.
                        if (!GetDT(readStream, probe, L_pen, out DateTime DT_probe, out code))
                        {
                            readStream.Close();
                            return false;
                        }
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        // cmp: 0 means the probe equals DT_index, 1 means the probe is later (lower
                        // the upper bound), and 2 means the probe is earlier (raise the lower
                        // bound).
                        cmp = ((DT_index != DT_probe) ? ((byte)(Convert.ToByte(DT_index > DT_probe) + 1)) : ((byte)0));
                        switch (cmp)
                        {
                            case 0:
                                // An exact match on a record with error code 190 or 191 pulls the
                                // upper bound down but ends the loop all the same, because cmp is 0.
                                if (code == 190 || code == 191)
                                    high = probe;
                                break;
                            case 1:
                                high = probe;
                                break;
                            case 2:
                                low = probe;
                                break;
                        }
                        if (cmp != 0)
                        {
                            // Bisection step. Example with L_pen = 15 and a range of 45 bytes: the
                            // half is 22.5, so the probe is low + 22 + 8 = low + 30, a record
                            // start. A 60-byte range gives low + 30 directly.
                            span = high - low;
                            span /= 2d;
                            // The loop stops once the range is under one record wide, leaving probe
                            // at the last offset read.
                            if (Math.Abs(span) < L_pen)
                                break;
                            probe = low + (long)Math.Floor(Math.Abs(span));
                            if (Math.Floor(span) != span)
                                probe += (int)Math.Floor(L_pen / 2d) + 1;
                        }
                    }
                    // Maps the last probe to the result. An exact match is taken as is. A probe
                    // later than DT_index steps back one record for -1 and becomes -1 if that goes
                    // before offset 0. A probe earlier than DT_index steps forward one record for
                    // 1. Example: a final probe at 45 later than DT_index with -1 gives 30.
                    switch (cmp)
                    {
                        case 0:
                            myPen.iR = probe;
                            break;
                        case 1:
                            if (IndexType == -1)
                                probe -= L_pen;
                            if (probe < 0)
                                probe = -1L;
                            myPen.iR = probe;
                            break;
                        case 2:
                            if (IndexType == 1)
                                probe += L_pen;
                            myPen.iR = probe;
                            break;
                    }
                    readStream.Close();
                    myPen.iD = dir;
                    // After bisection only IndexType 0 can report failure, and only when no record
                    // matched DT_index exactly; iR and iD are set either way.
                    return cmp == 0 || IndexType != 0;

                }
                catch (Exception)
                {
                    // The stream is closed and false returned; any pen values set before the
                    // exception, such as iW, are kept.
                    if (readStream != null)
                        readStream.Close();
                    return false;
                }
            }
        }

		/// <summary>
		/// Установить тот (ближайший) индекс booking файла, к DT_index, где линейные данные, а не intg/event/fail или отсутствие данных.
		/// </summary>
		/// <param name="readStream">Поток чтения файла букинга</param>
		/// <param name="DT_index">Время, к которому нужно позиционированность</param>
		/// <param name="IndexType">Тип индекса : -1 - ближний индекс налева, 0 - ближний индекс направо, > 0 - соответствующий индекс</param>
		/// <param name="iW">Индекс верхней границы в файле букинга</param>
		/// <param name="L_rec">Длина записи в файле букинга</param>
		/// <param name="Index">Найденный индекс</param>
		/// <returns></returns>
        public bool GetIndex(FileStream readStream, DateTime DT_index, int IndexType, long iW, byte L_rec, out long Index)
        {
            // Stream-based form of the pen SetIndex. The caller passes an open stream, the record
            // length and the ar_iW offset, and the found offset comes back in Index rather than on
            // an object. Index starts at 0 and stays there on the failure paths. The caller keeps
            // ownership of the stream: only the two tail reads close it here when they fail.
            lock (this)
            {
                long low = 0L;
                long high = 0L;
                DateTime DT_probe;
                Index = 0L;
                try
                {
                    if (IndexType < -1 || IndexType > 1)
                        return false;
                    low = 0L;
                    high = readStream.Length;
                    // An offset outside the file, such as the -1 that marks an ar_iW entry without
                    // data, is replaced with the result of GetIndex(stream, L_rec), which finds
                    // the end of the newest data.
                    if (iW < 0L || iW > readStream.Length)
                    {
                        if (!GetIndex(readStream, L_rec, out iW))
                            return false;
                    }
                    // The same two-part checks as in SetIndex: first the part from offset 0 to iW,
                    // then the tail from iW to the end of the file.
                    if (iW - L_rec - low >= L_rec)
                    {
                        if (BreakFlag)
                            return BreakFlag;
                        if (!GetDT(readStream, low, out DateTime DT_first))
                            return false;
                        if (BreakFlag)
                            return BreakFlag;
                        if (!GetDT(readStream, iW - L_rec, out DateTime DT_last))
                            return false;
                        if (BreakFlag)
                            return BreakFlag;
                        // Later than the record before iW: -1 gives iW - L_rec, 1 gives iW, and 0
                        // fails.
                        if (DT_index > DT_last)
                        {
                            bool result = true;
                            switch (IndexType)
                            {
                                case -1:
                                    Index = iW - L_rec;
                                    break;
                                case 0:
                                    result = false;
                                    break;
                                default:
                                    Index = iW;
                                    break;
                            }
                            return result;
                        }
                        // Earlier than the record at offset 0 with a tail after iW: a time before
                        // the tail gives -1 or iW, a time after it gives its last record or offset
                        // 0, and a time inside it moves low to iW for the bisection.
                        if (DT_index < DT_first && high - iW >= L_rec)
                        {
                            if (BreakFlag)
                                return BreakFlag;
                            if (!GetDT(readStream, iW, out DT_first))
                            {
                                readStream.Close();
                                return false;
                            }
                            if (BreakFlag)
                                return BreakFlag;
                            if (!GetDT(readStream, high - L_rec, out DT_last))
                            {
                                readStream.Close();
                                return false;
                            }
                            if (BreakFlag)
                                return BreakFlag;
                            if (DT_index < DT_first)
                            {
                                bool result = true;
                                switch (IndexType)
                                {
                                    case -1:
                                        Index = -1L;
                                        break;
                                    case 0:
                                        result = false;
                                        break;
                                    default:
                                        Index = iW;
                                        break;
                                }
                                return result;
                            }
                            if (DT_index > DT_last)
                            {
                                bool result = true;
                                switch (IndexType)
                                {
                                    case -1:
                                        Index = high - L_rec;
                                        break;
                                    case 0:
                                        result = false;
                                        break;
                                    default:
                                        Index = low;
                                        break;
                                }
                                return result;
                            }
                            low = iW;
                        }
                        else
                        {
                            // Any other outcome returns here without bisection: -1 gives -1, 1
                            // gives offset 0 and 0 fails.
                            bool result = true;
                            switch (IndexType)
                            {
                                case -1:
                                    Index = -1L;
                                    break;
                                case 0:
                                    result = false;
                                    break;
                                default:
                                    Index = 0L;
                                    break;
                            }
                            return result;
                        }
                        if (low != iW)
                            high = iW;
                    }
                    // First probe at the range's last whole record, with the same half-record step
                    // for a range that is not a whole number of records.
                    double span = high - low;
                    long probe = high - L_rec;
                    if (Math.Floor(span / L_rec) != span / L_rec)
                        probe += (int)Math.Floor(L_rec / 2.0) + 1;
                    byte cmp = 1;
                    byte code = 0;
                    // The loop also continues after an exact time match when the record's code is
                    // 190 or 191. The switch then lowers high to that probe, so the next probes
                    // fall in lower offsets.
                    while (cmp != 0 || code == 190 || code == 191)
                    {
                        if (BreakFlag)
                            return BreakFlag;
                        if (!GetDT(readStream, probe, L_rec, out DT_probe, out code))
                            return false;
                        if (BreakFlag)
                            return BreakFlag;
                        // cmp is 0 for an equal time, 1 when the probe is later than DT_index and
                        // 2 when it is earlier.
                        cmp = ((DT_index != DT_probe) ? ((byte)(Convert.ToByte(DT_index > DT_probe) + 1)) : ((byte)0));
                        switch (cmp)
                        {
                            case 0:
                                if (code == 190 || code == 191)
                                    high = probe;
                                break;
                            case 1:
                                high = probe;
                                break;
                            case 2:
                                low = probe;
                                break;
                        }
                        // Narrowing follows the same rule as the loop condition, so a 190 or 191
                        // match keeps halving until the range is under one record.
                        if (cmp != 0 || code == 190 || code == 191)
                        {
                            span = high - low;
                            span /= 2.0;
                            if (Math.Abs(span) < L_rec)
                                break;
                            probe = low + (long)Math.Floor(Math.Abs(span));
                            if (Math.Floor(span) != span)
                                probe += (int)Math.Floor(L_rec / 2.0) + 1;
                        }
                    }
                    // An exact match on a record coded 190 or 191 leaves Index unchanged, and the
                    // check after the switch returns false whenever the last probe had either
                    // code, even when Index was set.
                    switch (cmp)
                    {
                        case 0:
                            switch (code)
                            {
                                default:
                                    Index = probe;
                                    break;
                                case 190:
                                case 191:
                                    break;
                            }
                            break;
                        case 1:
                            if (IndexType == -1)
                                probe -= L_rec;
                            if (probe < 0)
                                probe = -1L;
                            Index = probe;
                            break;
                        case 2:
                            if (IndexType == 1)
                                probe += L_rec;
                            Index = probe;
                            break;
                    }
                    if (code == 190 || code == 191)
                        return false;
                    // Apart from the codes above, only IndexType 0 needs an exact match; -1 and 1
                    // accept the nearest record.
                    return cmp == 0 || IndexType != 0;
                }
                catch (Exception)
                {
                    // An exception returns false and leaves the stream for the caller to close.
                    return false;
                }
            }
        }

		/// <summary>
		/// Установить тот (ближайший) индекс booking файла, к DT_index, где линейные данные, а не intg/event/fail или отсутствие данных.
		/// </summary>
		/// <param name="mySet">Данные, содержащие имя файла и DT_index</param>
		/// <param name="DT_index">Время, к которому нужно позиционированность</param>
		/// <param name="IndexType">Тип индекса : -1 - ближний индекс налева, 0 - ближний индекс направо, > 0 - соответствующий индекс</param>
		/// <returns></returns>
        public bool SetIndex(Ust_Class mySet, DateTime DT_index, int IndexType)
        {
            // Positions a setting on the record nearest DT_index, with the same steps as the pen
            // overload but 7-byte records from directory\pen\setting.ust. Time ranges come from
            // the parent pen, so the setting's ar_iW must be indexed like the pen's ordered
            // directory list, as SetInfo(Pen_Class) builds it. The result is stored in the
            // setting's iR, iD and iW.
            if (BreakFlag)
                return BreakFlag;
            lock (this)
            {
                FileStream readStream = null;
                try
                {
                    if (IndexType < -1 || IndexType > 1)
                        return false;
                    // Directory choice checks the setting's own ar_iW for -1 but uses the parent
                    // pen's first and last timestamps, since settings keep no ranges of their own.
                    int dir = -1;
                    switch (IndexType)
                    {
                        case -1:
                            {
                                for (int i = 0; i < mySet.ar_iW.Length; i++)
                                    if (mySet.ar_iW[i] != -1L && DT_index >= mySet.ParentPen.arDT1[i])
                                        dir = i;
                                break;
                            }
                        case 0:
                            {
                                for (int j = 0; j < mySet.ar_iW.Length; j++)
                                    if (mySet.ar_iW[j] != -1L && DT_index >= mySet.ParentPen.arDT1[j] && DT_index <= mySet.ParentPen.arDT2[j])
                                    {
                                        dir = j;
                                        break;
                                    }
                                break;
                            }
                        case 1:
                            {
                                for (int k = mySet.ar_iW.Length - 1; k >= 0; k--)
                                    if (mySet.ar_iW[k] != -1L && DT_index <= mySet.ParentPen.arDT2[k])
                                        dir = k;
                                break;
                            }
                    }
                    if (dir == -1)
                        return false;
                    // The setting file sits in a subfolder named after the parent pen.
                    string path = mySet.ParentPen.arD[dir] + "\\" + mySet.ParentPen.Name + "\\" + mySet.Name + fileextUst;
                    if (!File.Exists(path))
                        return false;
                    readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                    if (readStream == null)
                        return false;
                    if (BreakFlag)
                    {
                        readStream.Close();
                        return false;
                    }
                    long low = 0L;
                    long high = readStream.Length;
                    mySet.iW = mySet.ar_iW[dir];
                    long iW = mySet.iW;
                    // With 7-byte records the two-part checks need iW to be at least 14, two whole
                    // records before it.
                    if (iW - L_set - low >= L_set)
                    {
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        if (!GetDT(readStream, low, out DateTime DT_first))
                        {
                            readStream.Close();
                            return false;
                        }
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        if (!GetDT(readStream, iW - L_set, out DateTime DT_last))
                        {
                            readStream.Close();
                            return false;
                        }
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        if (DT_index > DT_last)
                        {
                            bool result = true;
                            switch (IndexType)
                            {
                                case -1:
                                    mySet.iR = iW - L_set;
                                    break;
                                case 0:
                                    result = false;
                                    break;
                                default:
                                    mySet.iR = iW;
                                    break;
                            }
                            readStream.Close();
                            mySet.iD = dir;
                            return result;
                        }
                        if (DT_index < DT_first && high - iW >= L_set)
                        {
                            if (BreakFlag)
                            {
                                readStream.Close();
                                return BreakFlag;
                            }
                            if (!GetDT(readStream, iW, out DT_first))
                            {
                                readStream.Close();
                                return false;
                            }
                            if (BreakFlag)
                            {
                                readStream.Close();
                                return BreakFlag;
                            }
                            if (!GetDT(readStream, high - L_set, out DT_last))
                            {
                                readStream.Close();
                                return false;
                            }
                            if (BreakFlag)
                            {
                                readStream.Close();
                                return BreakFlag;
                            }
                            if (DT_index < DT_first)
                            {
                                bool result = true;
                                switch (IndexType)
                                {
                                    case -1:
                                        mySet.iR = -1L;
                                        break;
                                    case 0:
                                        result = false;
                                        break;
                                    default:
                                        mySet.iR = iW;
                                        break;
                                }
                                readStream.Close();
                                mySet.iD = dir;
                                return result;
                            }
                            if (DT_index > DT_last)
                            {
                                bool result = true;
                                switch (IndexType)
                                {
                                    case -1:
                                        mySet.iR = high - L_set;
                                        break;
                                    case 0:
                                        result = false;
                                        break;
                                    default:
                                        mySet.iR = low;
                                        break;
                                }
                                readStream.Close();
                                mySet.iD = dir;
                                return result;
                            }
                            low = iW;
                        }
                        else
                        {
                            bool result = true;
                            switch (IndexType)
                            {
                                case -1:
                                    mySet.iR = -1L;
                                    break;
                                case 0:
                                    result = false;
                                    break;
                                default:
                                    mySet.iR = 0L;
                                    break;
                            }
                            readStream.Close();
                            mySet.iD = dir;
                            return result;
                        }
                        if (low != iW)
                            high = iW;
                    }
                    // The first probe is the last whole record of the range, like the pen version
                    // but in 7-byte steps.
                    double span = high - low;
                    long probe = high - L_set;
                    // L_set is 7, so the adjustment is 3 + 1 = 4. Example: a 21-byte range halves
                    // to 10.5, and the probe is low + 10 + 4 = low + 14, the third record.
                    if (Math.Floor(span / L_set) != span / L_set)
                        probe += (int)Math.Floor(L_set / 2d) + 1;
                    byte cmp = 1;
                    byte code = 0;
                    while (cmp != 0)
                    {
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        if (!GetDT(readStream, probe, L_set, out DateTime DT_probe, out code))
                        {
                            readStream.Close();
                            return false;
                        }
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        cmp = ((DT_index != DT_probe) ? ((byte)(Convert.ToByte(DT_index > DT_probe) + 1)) : ((byte)0));
                        switch (cmp)
                        {
                            case 0:
                                if (code == 190 || code == 191)
                                    high = probe;
                                break;
                            case 1:
                                high = probe;
                                break;
                            case 2:
                                low = probe;
                                break;
                        }
                        if (cmp != 0)
                        {
                            span = high - low;
                            span /= 2d;
                            if (Math.Abs(span) < L_set)
                                break;
                            probe = low + (long)Math.Floor(Math.Abs(span));
                            if (Math.Floor(span) != span)
                                probe += (int)Math.Floor(L_set / 2d) + 1;
                        }
                    }
                    // Result mapping as for pens, stepping by 7 bytes. Example: a final probe at
                    // 21 later than DT_index with -1 gives 14.
                    switch (cmp)
                    {
                        case 0:
                            mySet.iR = probe;
                            break;
                        case 1:
                            if (IndexType == -1)
                                probe -= L_set;
                            if (probe < 0)
                                probe = -1L;
                            mySet.iR = probe;
                            break;
                        case 2:
                            if (IndexType == 1)
                                probe += L_set;
                            mySet.iR = probe;
                            break;
                    }
                    readStream.Close();
                    mySet.iD = dir;
                    return cmp == 0 || IndexType != 0;
                }
                catch (Exception)
                {
                    if (readStream != null)
                        readStream.Close();
                    return false;
                }
            }
        }

		/// <summary>
		/// Установить тот (ближайший) индекс booking файла, к DT_index, где линейные данные, а не intg/event/fail или отсутствие данных.
		/// </summary>
		/// <param name="mySet">Данные, содержащие имя файла и DT_index</param>
		/// <param name="DT_index">Время, к которому нужно позиционированность</param>
		/// <param name="IndexType">Тип индекса : -1 - ближний индекс налева, 0 - ближний индекс направо, > 0 - соответствующий индекс</param>
		/// <returns></returns>
        public bool SetIndex(Trend_Class mySet, DateTime DT_index, int IndexType)
        {
            // Positions a trend on the record nearest DT_index. It works exactly like the setting
            // overload but opens directory\pen\trend.trd, with the trend's ar_iW and the parent
            // pen's time ranges choosing the directory.
            if (BreakFlag)
                return BreakFlag;
            lock (this)
            {
                FileStream readStream = null;
                try
                {
                    if (IndexType < -1 || IndexType > 1)
                        return false;
                    int dir = -1;
                    switch (IndexType)
                    {
                        case -1:
                            {
                                // As for settings, an ar_iW entry of -1 excludes the directory
                                // even when the parent pen has data there.
                                for (int i = 0; i < mySet.ar_iW.Length; i++)
                                    if (mySet.ar_iW[i] != -1L && DT_index >= mySet.ParentPen.arDT1[i])
                                        dir = i;
                                break;
                            }
                        case 0:
                            {
                                for (int j = 0; j < mySet.ar_iW.Length; j++)
                                    if (mySet.ar_iW[j] != -1L && DT_index >= mySet.ParentPen.arDT1[j] && DT_index <= mySet.ParentPen.arDT2[j])
                                    {
                                        dir = j;
                                        break;
                                    }
                                break;
                            }
                        case 1:
                            {
                                for (int k = mySet.ar_iW.Length - 1; k >= 0; k--)
                                    if (mySet.ar_iW[k] != -1L && DT_index <= mySet.ParentPen.arDT2[k])
                                        dir = k;
                                break;
                            }
                    }
                    if (dir == -1)
                        return false;
                    // Only the extension differs from the setting path.
                    string path = mySet.ParentPen.arD[dir] + "\\" + mySet.ParentPen.Name + "\\" + mySet.Name + fileextTrend;
                    if (!File.Exists(path))
                        return false;
                    readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                    if (readStream == null)
                        return false;
                    if (BreakFlag)
                    {
                        readStream.Close();
                        return false;
                    }
                    long low = 0L;
                    long high = readStream.Length;
                    mySet.iW = mySet.ar_iW[dir];
                    long iW = mySet.iW;
                    // Two whole 7-byte records must precede iW before the parts of the file are
                    // checked.
                    if (iW - L_set - low >= L_set)
                    {
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        if (!GetDT(readStream, low, out DateTime DT_first))
                        {
                            readStream.Close();
                            return false;
                        }
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        if (!GetDT(readStream, iW - L_set, out DateTime DT_last))
                        {
                            readStream.Close();
                            return false;
                        }
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        if (DT_index > DT_last)
                        {
                            bool result = true;
                            switch (IndexType)
                            {
                                case -1:
                                    mySet.iR = iW - L_set;
                                    break;
                                case 0:
                                    result = false;
                                    break;
                                default:
                                    mySet.iR = iW;
                                    break;
                            }
                            readStream.Close();
                            mySet.iD = dir;
                            return result;
                        }
                        if (DT_index < DT_first && high - iW >= L_set)
                        {
                            if (BreakFlag)
                            {
                                readStream.Close();
                                return BreakFlag;
                            }
                            if (!GetDT(readStream, iW, out DT_first))
                            {
                                readStream.Close();
                                return false;
                            }
                            if (BreakFlag)
                            {
                                readStream.Close();
                                return BreakFlag;
                            }
                            if (!GetDT(readStream, high - L_set, out DT_last))
                            {
                                readStream.Close();
                                return false;
                            }
                            if (BreakFlag)
                            {
                                readStream.Close();
                                return BreakFlag;
                            }
                            if (DT_index < DT_first)
                            {
                                bool result = true;
                                switch (IndexType)
                                {
                                    case -1:
                                        mySet.iR = -1L;
                                        break;
                                    case 0:
                                        result = false;
                                        break;
                                    default:
                                        mySet.iR = iW;
                                        break;
                                }
                                readStream.Close();
                                mySet.iD = dir;
                                return result;
                            }
                            if (DT_index > DT_last)
                            {
                                bool result = true;
                                switch (IndexType)
                                {
                                    case -1:
                                        mySet.iR = high - L_set;
                                        break;
                                    case 0:
                                        result = false;
                                        break;
                                    default:
                                        mySet.iR = low;
                                        break;
                                }
                                readStream.Close();
                                mySet.iD = dir;
                                return result;
                            }
                            low = iW;
                        }
                        else
                        {
                            bool result = true;
                            switch (IndexType)
                            {
                                case -1:
                                    mySet.iR = -1L;
                                    break;
                                case 0:
                                    result = false;
                                    break;
                                default:
                                    mySet.iR = 0L;
                                    break;
                            }
                            readStream.Close();
                            mySet.iD = dir;
                            return result;
                        }
                        if (low != iW)
                            high = iW;
                    }
                    double span = high - low;
                    long probe = high - L_set;
                    // Example: a 70-byte range is ten whole records, so the first probe is 63 with
                    // no adjustment; a 75-byte range would add 4.
                    if (Math.Floor(span / L_set) != span / L_set)
                        probe += (int)Math.Floor(L_set / 2d) + 1;
                    byte cmp = 1;
                    byte code = 0;
                    while (cmp != 0)
                    {
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        if (!GetDT(readStream, probe, L_set, out DateTime DT_probe, out code))
                        {
                            readStream.Close();
                            return false;
                        }
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        cmp = ((DT_index != DT_probe) ? ((byte)(Convert.ToByte(DT_index > DT_probe) + 1)) : ((byte)0));
                        switch (cmp)
                        {
                            case 0:
                                if (code == 190 || code == 191)
                                    high = probe;
                                break;
                            case 1:
                                high = probe;
                                break;
                            case 2:
                                low = probe;
                                break;
                        }
                        if (cmp != 0)
                        {
                            span = high - low;
                            span /= 2d;
                            if (Math.Abs(span) < L_set)
                                break;
                            probe = low + (long)Math.Floor(Math.Abs(span));
                            if (Math.Floor(span) != span)
                                probe += (int)Math.Floor(L_set / 2d) + 1;
                        }
                    }
                    // Same mapping as the other overloads: an exact match, one record back for -1,
                    // one record forward for 1.
                    switch (cmp)
                    {
                        case 0:
                            mySet.iR = probe;
                            break;
                        case 1:
                            if (IndexType == -1)
                                probe -= L_set;
                            if (probe < 0)
                                probe = -1L;
                            mySet.iR = probe;
                            break;
                        case 2:
                            if (IndexType == 1)
                                probe += L_set;
                            mySet.iR = probe;
                            break;
                    }
                    readStream.Close();
                    mySet.iD = dir;
                    return cmp == 0 || IndexType != 0;
                }
                catch (Exception)
                {
                    if (readStream != null)
                        readStream.Close();
                    return false;
                }
            }
        }

		/// <summary>
		/// Установить тот (ближайший) индекс booking файла, к DT_index, где линейные данные, а не intg/event/fail или отсутствие данных.
		/// </summary>
		/// <param name="mySet">Данные, содержащие имя файла и DT_index</param>
		/// <param name="DT_index">Время, к которому нужно позиционированность</param>
		/// <param name="IndexType">Тип индекса : -1 - ближний индекс налева, 0 - ближний индекс направо, > 0 - соответствующий индекс</param>
		/// <returns></returns>
        public bool SetIndex(Event_Class mySet, DateTime DT_index, int IndexType)
        {
            // Positions an event on the record nearest DT_index. Unlike settings and trends,
            // events keep their own directory list and time ranges from SetInfo(Event_Class), and
            // the file is directory\event.evt with 7-byte records.
            if (BreakFlag)
                return BreakFlag;
            lock (this)
            {
                FileStream readStream = null;
                try
                {
                    if (IndexType < -1 || IndexType > 1)
                        return false;
                    int dir = -1;
                    switch (IndexType)
                    {
                        case -1:
                            {
                                // The event's own arDT1 and arDT2 pick the directory, in the same
                                // three ways as for pens.
                                for (int i = 0; i < mySet.ar_iW.Length; i++)
                                    if (mySet.ar_iW[i] != -1L && DT_index >= mySet.arDT1[i])
                                        dir = i;
                                break;
                            }
                        case 0:
                            {
                                for (int j = 0; j < mySet.ar_iW.Length; j++)
                                    if (mySet.ar_iW[j] != -1L && DT_index >= mySet.arDT1[j] && DT_index <= mySet.arDT2[j])
                                    {
                                        dir = j;
                                        break;
                                    }
                                break;
                            }
                        case 1:
                            {
                                for (int k = mySet.ar_iW.Length - 1; k >= 0; k--)
                                    if (mySet.ar_iW[k] != -1L && DT_index <= mySet.arDT2[k])
                                        dir = k;
                                break;
                            }
                    }
                    if (dir == -1)
                        return false;
                    // Event files sit directly in the dated directory, next to the pen files.
                    string path = mySet.arD[dir] + "\\" + mySet.Name + fileextEvent;
                    if (!File.Exists(path))
                        return false;
                    readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                    if (readStream == null)
                        return false;
                    if (BreakFlag)
                    {
                        readStream.Close();
                        return false;
                    }
                    long low = 0L;
                    long high = readStream.Length;
                    // iW is copied from the event's ar_iW for the chosen directory.
                    mySet.iW = mySet.ar_iW[dir];
                    long iW = mySet.iW;
                    if (iW - L_set - low >= L_set)
                    {
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        if (!GetDT(readStream, low, out DateTime DT_first))
                        {
                            readStream.Close();
                            return false;
                        }
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        if (!GetDT(readStream, iW - L_set, out DateTime DT_last))
                        {
                            readStream.Close();
                            return false;
                        }
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        if (DT_index > DT_last)
                        {
                            bool result = true;
                            switch (IndexType)
                            {
                                case -1:
                                    mySet.iR = iW - L_set;
                                    break;
                                case 0:
                                    result = false;
                                    break;
                                default:
                                    mySet.iR = iW;
                                    break;
                            }
                            readStream.Close();
                            mySet.iD = dir;
                            return result;
                        }
                        if (DT_index < DT_first && high - iW >= L_set)
                        {
                            if (BreakFlag)
                            {
                                readStream.Close();
                                return BreakFlag;
                            }
                            if (!GetDT(readStream, iW, out DT_first))
                            {
                                readStream.Close();
                                return false;
                            }
                            if (BreakFlag)
                            {
                                readStream.Close();
                                return BreakFlag;
                            }
                            if (!GetDT(readStream, high - L_set, out DT_last))
                            {
                                readStream.Close();
                                return false;
                            }
                            if (BreakFlag)
                            {
                                readStream.Close();
                                return BreakFlag;
                            }
                            if (DT_index < DT_first)
                            {
                                bool result = true;
                                switch (IndexType)
                                {
                                    case -1:
                                        mySet.iR = -1L;
                                        break;
                                    case 0:
                                        result = false;
                                        break;
                                    default:
                                        mySet.iR = iW;
                                        break;
                                }
                                readStream.Close();
                                mySet.iD = dir;
                                return result;
                            }
                            if (DT_index > DT_last)
                            {
                                bool result = true;
                                switch (IndexType)
                                {
                                    case -1:
                                        mySet.iR = high - L_set;
                                        break;
                                    case 0:
                                        result = false;
                                        break;
                                    default:
                                        mySet.iR = low;
                                        break;
                                }
                                readStream.Close();
                                mySet.iD = dir;
                                return result;
                            }
                            low = iW;
                        }
                        else
                        {
                            bool result = true;
                            switch (IndexType)
                            {
                                case -1:
                                    mySet.iR = -1L;
                                    break;
                                case 0:
                                    result = false;
                                    break;
                                default:
                                    mySet.iR = 0L;
                                    break;
                            }
                            readStream.Close();
                            mySet.iD = dir;
                            return result;
                        }
                        if (low != iW)
                            high = iW;
                    }
                    // Bisection over 7-byte records, as in the other overloads.
                    double span = high - low;
                    long probe = high - L_set;
                    if (Math.Floor(span / L_set) != span / L_set)
                        probe += (int)Math.Floor(L_set / 2d) + 1;
                    byte cmp = 1;
                    byte code = 0;
                    while (cmp != 0)
                    {
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        if (!GetDT(readStream, probe, L_set, out DateTime DT_probe, out code))
                        {
                            readStream.Close();
                            return false;
                        }
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        cmp = ((DT_index != DT_probe) ? ((byte)(Convert.ToByte(DT_index > DT_probe) + 1)) : ((byte)0));
                        switch (cmp)
                        {
                            case 0:
                                if (code == 190 || code == 191)
                                    high = probe;
                                break;
                            case 1:
                                high = probe;
                                break;
                            case 2:
                                low = probe;
                                break;
                        }
                        if (cmp != 0)
                        {
                            span = high - low;
                            span /= 2d;
                            if (Math.Abs(span) < L_set)
                                break;
                            probe = low + (long)Math.Floor(Math.Abs(span));
                            if (Math.Floor(span) != span)
                                probe += (int)Math.Floor(L_set / 2d) + 1;
                        }
                    }
                    switch (cmp)
                    {
                        case 0:
                            mySet.iR = probe;
                            break;
                        case 1:
                            if (IndexType == -1)
                                probe -= L_set;
                            if (probe < 0)
                                probe = -1L;
                            mySet.iR = probe;
                            break;
                        case 2:
                            if (IndexType == 1)
                                probe += L_set;
                            mySet.iR = probe;
                            break;
                    }
                    readStream.Close();
                    mySet.iD = dir;
                    return cmp == 0 || IndexType != 0;
                }
                catch (Exception)
                {
                    if (readStream != null)
                        readStream.Close();
                    return false;
                }
            }
        }

		/// <summary>
		/// Установить тот (ближайший) индекс booking файла, к DT_index, где линейные данные, а не intg/event/fail или отсутствие данных.
		/// </summary>
		/// <param name="mySet">Данные, содержащие имя файла и DT_index</param>
		/// <param name="DT_index">Время, к которому нужно позиционированность</param>
		/// <param name="IndexType">Тип индекса : -1 - ближний индекс налева, 0 - ближний индекс направо, > 0 - соответствующий индекс</param>
		/// <returns></returns>
        public bool SetIndex(Relay_Class mySet, DateTime DT_index, int IndexType)
        {
            // Positions a relay on the record nearest DT_index. It works like the event overload,
            // with the relay's own directory list and time ranges and the file
            // directory\relay.rel.
            if (BreakFlag)
                return BreakFlag;
            lock (this)
            {
                FileStream readStream = null;
                try
                {
                    if (IndexType < -1 || IndexType > 1)
                        return false;
                    int dir = -1;
                    switch (IndexType)
                    {
                        case -1:
                            {
                                // The relay's arDT1, arDT2 and ar_iW come from
                                // SetInfo(Relay_Class).
                                for (int i = 0; i < mySet.ar_iW.Length; i++)
                                    if (mySet.ar_iW[i] != -1L && DT_index >= mySet.arDT1[i])
                                        dir = i;
                                break;
                            }
                        case 0:
                            {
                                for (int j = 0; j < mySet.ar_iW.Length; j++)
                                    if (mySet.ar_iW[j] != -1L && DT_index >= mySet.arDT1[j] && DT_index <= mySet.arDT2[j])
                                    {
                                        dir = j;
                                        break;
                                    }
                                break;
                            }
                        case 1:
                            {
                                for (int k = mySet.ar_iW.Length - 1; k >= 0; k--)
                                    if (mySet.ar_iW[k] != -1L && DT_index <= mySet.arDT2[k])
                                        dir = k;
                                break;
                            }
                    }
                    if (dir == -1)
                        return false;
                    // Relay files sit directly in the dated directory.
                    string path = mySet.arD[dir] + "\\" + mySet.Name + fileextRele;
                    if (!File.Exists(path))
                        return false;
                    readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                    if (readStream == null)
                        return false;
                    if (BreakFlag)
                    {
                        readStream.Close();
                        return false;
                    }
                    long low = 0L;
                    long high = readStream.Length;
                    mySet.iW = mySet.ar_iW[dir];
                    long iW = mySet.iW;
                    // The two-part checks need two whole 7-byte records before iW.
                    if (iW - L_set - low >= L_set)
                    {
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        if (!GetDT(readStream, low, out DateTime DT_first))
                        {
                            readStream.Close();
                            return false;
                        }
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        if (!GetDT(readStream, iW - L_set, out DateTime DT_last))
                        {
                            readStream.Close();
                            return false;
                        }
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        if (DT_index > DT_last)
                        {
                            bool result = true;
                            switch (IndexType)
                            {
                                case -1:
                                    mySet.iR = iW - L_set;
                                    break;
                                case 0:
                                    result = false;
                                    break;
                                default:
                                    mySet.iR = iW;
                                    break;
                            }
                            readStream.Close();
                            mySet.iD = dir;
                            return result;
                        }
                        if (DT_index < DT_first && high - iW >= L_set)
                        {
                            if (BreakFlag)
                            {
                                readStream.Close();
                                return BreakFlag;
                            }
                            if (!GetDT(readStream, iW, out DT_first))
                            {
                                readStream.Close();
                                return false;
                            }
                            if (BreakFlag)
                            {
                                readStream.Close();
                                return BreakFlag;
                            }
                            if (!GetDT(readStream, high - L_set, out DT_last))
                            {
                                readStream.Close();
                                return false;
                            }
                            if (BreakFlag)
                            {
                                readStream.Close();
                                return BreakFlag;
                            }
                            if (DT_index < DT_first)
                            {
                                bool result = true;
                                switch (IndexType)
                                {
                                    case -1:
                                        mySet.iR = -1L;
                                        break;
                                    case 0:
                                        result = false;
                                        break;
                                    default:
                                        mySet.iR = iW;
                                        break;
                                }
                                readStream.Close();
                                mySet.iD = dir;
                                return result;
                            }
                            if (DT_index > DT_last)
                            {
                                bool result = true;
                                switch (IndexType)
                                {
                                    case -1:
                                        mySet.iR = high - L_set;
                                        break;
                                    case 0:
                                        result = false;
                                        break;
                                    default:
                                        mySet.iR = low;
                                        break;
                                }
                                readStream.Close();
                                mySet.iD = dir;
                                return result;
                            }
                            low = iW;
                        }
                        else
                        {
                            bool result = true;
                            switch (IndexType)
                            {
                                case -1:
                                    mySet.iR = -1L;
                                    break;
                                case 0:
                                    result = false;
                                    break;
                                default:
                                    mySet.iR = 0L;
                                    break;
                            }
                            readStream.Close();
                            mySet.iD = dir;
                            return result;
                        }
                        if (low != iW)
                            high = iW;
                    }
                    // Bisection over 7-byte records, as in the other overloads.
                    double span = high - low;
                    long probe = high - L_set;
                    if (Math.Floor(span / L_set) != span / L_set)
                        probe += (int)Math.Floor(L_set / 2d) + 1;
                    byte cmp = 1;
                    byte code = 0;
                    while (cmp != 0)
                    {
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        if (!GetDT(readStream, probe, L_set, out DateTime DT_probe, out code))
                        {
                            readStream.Close();
                            return false;
                        }
                        if (BreakFlag)
                        {
                            readStream.Close();
                            return BreakFlag;
                        }
                        cmp = ((DT_index != DT_probe) ? ((byte)(Convert.ToByte(DT_index > DT_probe) + 1)) : ((byte)0));
                        switch (cmp)
                        {
                            case 0:
                                if (code == 190 || code == 191)
                                    high = probe;
                                break;
                            case 1:
                                high = probe;
                                break;
                            case 2:
                                low = probe;
                                break;
                        }
                        if (cmp != 0)
                        {
                            span = high - low;
                            span /= 2d;
                            if (Math.Abs(span) < L_set)
                                break;
                            probe = low + (long)Math.Floor(Math.Abs(span));
                            if (Math.Floor(span) != span)
                                probe += (int)Math.Floor(L_set / 2d) + 1;
                        }
                    }
                    switch (cmp)
                    {
                        case 0:
                            mySet.iR = probe;
                            break;
                        case 1:
                            if (IndexType == -1)
                                probe -= L_set;
                            if (probe < 0)
                                probe = -1L;
                            mySet.iR = probe;
                            break;
                        case 2:
                            if (IndexType == 1)
                                probe += L_set;
                            mySet.iR = probe;
                            break;
                    }
                    readStream.Close();
                    mySet.iD = dir;
                    return cmp == 0 || IndexType != 0;
                }
                catch (Exception)
                {
                    if (readStream != null)
                        readStream.Close();
                    return false;
                }
            }
        }

		/// <summary>
		/// Определение индекса в файле входа файла, где DT меньше или равно максимальной даты, содержащейся в бук
		/// </summary>
		/// <param name="myPen">Параметр с именем файла</param>
		/// <param name="Index">Найденный индекс</param>
		/// <returns></returns>
        public bool GetIndex(Pen_Class myPen, out long Index)
        {
            // Finds the offset just after the newest record of the .pen file directly in the DB
            // folder, not in one of its subdirectories. The file is bisected with a reference time
            // that moves up as later records are found, instead of a fixed target time. Index
            // starts at 0 and keeps that value on failure.
            lock (this)
            {
                FileStream readStream = null;
                Index = 0L;
                try
                {
                    // The path is built from Name alone, so it names the DB folder itself and not
                    // one of the arD directories.
                    string path = Name + "\\" + myPen.Name + fileextPen;
                    if (!File.Exists(path))
                        return false;
                    readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                    long low = 0L;
                    long high = readStream.Length;
                    // A file shorter than one record returns false.
                    if (high - low < L_pen)
                        return false;
                    // The first record's time is the starting reference.
                    if (!GetDT(readStream, low, out DateTime DT))
                        return false;
                    double span = high - low;
                    long probe = high - L_pen;
                    if (Math.Floor(span / L_pen) != span / L_pen)
                        probe += (int)Math.Floor(L_pen / 2.0) + 1;
                    // The five-argument CheckDT returns the probed time as well. Results 0 and 1
                    // move low up and make that time the new reference; result 2 moves high down.
                    // Taking 2 as an older record, as the shown CheckDT reports it, the range
                    // closes on the point where times stop rising.
                    byte checkResult = 1;
                    while (checkResult != 0)
                    {
                        // Any read failure in CheckDT ends the call with false.
                        if (!CheckDT(readStream, probe, DT, out DateTime toCheckDT, out checkResult))
                            return false;
                        switch (checkResult)
                        {
                            case 0:
                                low = probe;
                                DT = toCheckDT;
                                break;
                            case 1:
                                low = probe;
                                DT = toCheckDT;
                                break;
                            case 2:
                                high = probe;
                                break;
                        }
                        // On an exact match the range is not narrowed and the loop condition ends
                        // the search, so probe keeps the matched offset.
                        if (checkResult == (byte)0)
                            continue;
                        span = high - low;
                        span /= 2.0;
                        if (Math.Abs(span) < L_pen)
                            break;
                        probe = low + (long)Math.Floor(Math.Abs(span));
                        if (Math.Floor(span) != span)
                            probe += (int)Math.Floor(L_pen / 2.0) + 1;
                    }
                    readStream.Close();
                    // A last result of 2 means the probe is the first older record, so Index is
                    // the probe itself; otherwise it is the record after the probe.
                    if (checkResult != 2)
                        Index = probe + L_pen;
                    else
                        Index = probe;
                    return true;
                }
                catch (Exception)
                {
                    if (readStream != null)
                        readStream.Close();
                    return false;
                }
            }
        }

		/// <summary>
		/// Определение индекса в файле букинга файла, где DT меньше или равно максимальной даты, содержащейся в нем
		/// </summary>
		/// <param name="readStream">Поток чтения файла</param>
		/// <param name="L_rec">Длина записи в файле</param>
		/// <param name="Index">Найденный индекс</param>
		/// <returns></returns>
        public bool GetIndex(FileStream readStream, byte L_rec, out long Index)
        {
            // Finds the offset just after the newest record of an open stream, or the file length
            // when times rise through the whole file. SetInfo uses it to fill ar_iW, and GetIndex
            // and GetBlock use it when an ar_iW value is out of range. The caller owns the stream.
            lock (this)
            {
                long low = 0L;
                long high = 0L;
                Index = 0L;
                try
                {
                    low = 0L;
                    high = readStream.Length;
                    // Returns false for a file shorter than one record; Index stays 0.
                    if (high - low < L_rec)
                        return false;
                    if (!GetDT(readStream, low, out DateTime DT))
                        return false;
                    double span = high - low;
                    long probe = high - L_rec;
                    if (Math.Floor(span / L_rec) != span / L_rec)
                        probe += (int)Math.Floor(L_rec / 2.0) + 1;
                    // Worked example with 15-byte records and ten records, where records 0–3 hold
                    // times 10–13 and records 4–9 hold times 4–9. Probe 135 (time 9) is older, so
                    // high = 135. Probe 75 (time 5) is older, so high = 75. Probe 45 (time 13) is
                    // newer, so low = 45. Probe 60 (time 4) is older, so high = 60, and the range
                    // is then under one record. Index is 60.
                    byte checkResult = 1;
                    while (checkResult != 0)
                    {
                        if (!CheckDT(readStream, probe, DT, out DateTime toCheckDT, out checkResult))
                            return false;
                        // Results 0 and 1 both raise low and adopt the probed time as the
                        // reference, so equal times count as not older.
                        switch (checkResult)
                        {
                            case 0:
                                low = probe;
                                DT = toCheckDT;
                                break;
                            case 1:
                                low = probe;
                                DT = toCheckDT;
                                break;
                            case 2:
                                high = probe;
                                break;
                        }
                        // This loop has no early exit on an exact match, so probe is moved once
                        // more before the loop condition ends the search, and Index is based on
                        // that moved probe.
                        span = high - low;
                        span /= 2.0;
                        if (Math.Abs(span) < L_rec)
                            break;
                        probe = low + (long)Math.Floor(Math.Abs(span));
                        if (Math.Floor(span) != span)
                            probe += (int)Math.Floor(L_rec / 2.0) + 1;
                    }
                    // Example with rising times 1 to 10 in ten 15-byte records: probe 135 (time
                    // 10) is newer, low = 135, the half range 7.5 is under one record, and Index =
                    // 135 + 15 = 150, the file length.
                    if (checkResult != 2)
                        Index = probe + L_rec;
                    else
                        Index = probe;
                    return true;
                }
                catch (Exception)
                {
                    return false;
                }
            }
        }

		/// <summary>
		/// Чтение блока данных для параметра
		/// </summary>
		/// <param name="myPen">Параметр с именем файла, индексами и указанием прочитанности</param>
		/// <param name="Count">Число точек, которые нужно прочитать (если число < 0, то назад от значения индекса)</param>
		/// <returns></returns>
        public bool GetBlock(Pen_Class myPen, long Count, out ArrayList arDB)
        {
            // Reads up to |Count| pen records starting at iR in directory iD, forward for positive
            // Count and backward for negative Count. It moves iR and iD as it goes, so repeated
            // calls continue where the last one stopped. Records are decoded into arDB only after
            // the reading loop. The result is false when the offset is past the file end, a
            // boundary cannot be recomputed or anything throws.
            lock (this)
            {
                // arDB is the same list that gets filled below, so a caller always receives a
                // list, empty on early exits.
                ArrayList arDB_db = new ArrayList();
                arDB = arDB_db;
                FileStream readStream = null;
                try
                {
                    // i is the directory index, starting at iD as set by SetIndex; readCount
                    // counts records copied into buf.
                    long i = myPen.iD;
                    long readCount = 0L;
                    // buf holds exactly |Count| records. Forward parts fill it from the front and
                    // backward parts from the back, so within the buffer the tail part of a file
                    // precedes the records from its start.
                    byte[] buf = new byte[Math.Abs(Count) * L_pen];
                    // The loop ends once enough records are read or the directory index leaves the
                    // list.
                    while (i >= 0L && i < myPen.arD.Length && readCount < Math.Abs(Count))
                    {
                        // An iR of -1, as set when reading ran past the last directory, ends the
                        // call with true. Decoding happens only after the loop, so nothing read in
                        // this call reaches arDB on this path.
                        if (BreakFlag || myPen.iR == -1)
                            return true;
                        // A directory without this pen's file skips straight to the boundary
                        // handling below.
                        string path = myPen.arD[i] + "\\" + myPen.Name + fileextPen;
                        if (File.Exists(path))
                        {
                            readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                            if (readStream == null)
                            {
                                arDB = arDB_db;
                                return false;
                            }
                            // An offset beyond the file end fails the call.
                            if (myPen.iR > readStream.Length)
                            {
                                readStream?.Close();
                                arDB = arDB_db;
                                return false;
                            }
                            // iW is reloaded from ar_iW for the current directory, and replaced
                            // from the file itself when it is outside the file.
                            myPen.iW = myPen.ar_iW[i];
                            if (myPen.iW < 0 || myPen.iW > readStream.Length)
                            {
                                if (!GetIndex(readStream, L_pen, out long Index))
                                {
                                    readStream.Close();
                                    return false;
                                }
                                myPen.iW = Index;
                            }
                            // firstCount starts as all records still wanted and is cut to what
                            // fits before a boundary. wrapCount is the part read from the other
                            // end of the file, starting at wrapPos.
                            long firstCount = Math.Abs(Count) - readCount;
                            long wrapCount = 0L;
                            long wrapPos = 0L;
                            if (Count >= 0L)
                            {
                                // Forward from before iW: reading stops at iW. Example: iR = 90,
                                // iW = 150 and six records wanted give 90 + 5 × 15 = 165 > 150, so
                                // firstCount = 60 / 15 = 4.
                                if (myPen.iR < myPen.iW)
                                {
                                    if (myPen.iR + (Count - 1 - readCount) * L_pen > myPen.iW)
                                        firstCount = (myPen.iW - myPen.iR) / L_pen;
                                }
                                else if (myPen.iR + (Count - 1 - readCount) * L_pen > readStream.Length)
                                {
                                    // Forward from at or after iW: the read runs to the file end
                                    // and continues at offset 0, at most up to iW. Example: length
                                    // 300, iW 60, iR 270 and five wanted give 270 + 60 > 300, so
                                    // firstCount = 2, wrapCount = 3, under the cap of 60 / 15 = 4.
                                    firstCount = (readStream.Length - myPen.iR) / L_pen;
                                    wrapCount = Count - readCount - firstCount;
                                    if (wrapCount * L_pen > myPen.iW)
                                        wrapCount = myPen.iW / L_pen;
                                }
                                readStream.Seek(myPen.iR, SeekOrigin.Begin);
                            }
                            else
                            {
                                long start;
                                // Backward reading ending at iR while iR is below iW; the wanted
                                // records end at iR inclusive.
                                if (myPen.iR < myPen.iW)
                                {
                                    // Backward read start, computed as iR + (Count + readCount + 1) *
                                    // L_pen. Example: iR = 150, Count = -3, readCount = 0 gives 150 - 30
                                    // = 120, so records 120, 135 and 150 are read.
                                    start = myPen.iR + (Count + readCount + 1) * L_pen;
                                    // A start before offset 0 means the earlier records lie in the
                                    // file's tail. Example: length 300, iW 60, iR 15 and Count -5
                                    // give start -45, so firstCount = 2 (offsets 0 and 15),
                                    // wrapCount = 3 with cap (300 - 60) / 15 = 16, and wrapPos =
                                    // 255.
                                    if (start < 0)
                                    {
                                        start = 0L;
                                        firstCount = myPen.iR / L_pen + 1;
                                        wrapCount = Math.Abs(Count + readCount) - firstCount;
                                        if (readStream.Length - wrapCount * L_pen < myPen.iW)
                                            wrapCount = (readStream.Length - myPen.iW) / L_pen;
                                        wrapPos = readStream.Length - wrapCount * L_pen;
                                    }
                                }
                                else if (firstCount * L_pen > myPen.iR - myPen.iW)
                                {
                                    // Backward from at or after iW: reading may not go below iW,
                                    // so the count is cut to the whole records between iW and iR
                                    // and reading starts at iW.
                                    firstCount = (myPen.iR - myPen.iW) / L_pen;
                                    start = myPen.iW;
                                }
                                else
                                    start = myPen.iR - firstCount * L_pen;
                                readStream.Seek(start, SeekOrigin.Begin);
                            }
                            // Backward parts are placed so that the part read last sits first. In
                            // the example above the two records from offset 0 fill slots 3 and 4,
                            // starting at byte 45.
                            if (Count >= 0)
                                readStream.Read(buf, (int)(readCount * L_pen), (int)(firstCount * L_pen));
                            else
                                readStream.Read(buf, (int)((Math.Abs(Count) - readCount - firstCount) * L_pen), (int)(firstCount * L_pen));
                            // iR moves by the records just read. In the backward example it
                            // becomes 15 - 30 = -15, the value the check below treats as having
                            // passed offset 0.
                            if (Count != 0L)
                                myPen.iR += (Count / Math.Abs(Count)) * firstCount * L_pen;
                            else
                                myPen.iR += L_pen;
                            // Stream.Read may return fewer bytes than asked; readCount counts what
                            // was requested, not what arrived.
                            readCount += firstCount;
                            // The wrapped part of a ring-buffer file: after reading up to one end
                            // of the file, the rest is read from the other end. wrapPos is 0 for a
                            // forward read and Length - wrapCount * L_pen for a backward one.
                            if (wrapCount > 0L && !BreakFlag)
                            {
                                readStream.Seek(wrapPos, SeekOrigin.Begin);
                                if (Count >= 0)
                                    readStream.Read(buf, (int)(readCount * L_pen), (int)(wrapCount * L_pen));
                                else
                                    readStream.Read(buf, (int)((Math.Abs(Count) - readCount - wrapCount) * L_pen), (int)(wrapCount * L_pen));
                                // After a wrap iR is set from wrapPos rather than moved: the
                                // forward example gives 0 + 3 × 15 = 45 and the backward one 300 -
                                // 45 = 255.
                                if (Count > 0)
                                    myPen.iR = wrapPos + Count / Math.Abs(Count) * wrapCount * L_pen;
                                if (Count < 0)
                                    myPen.iR = readStream.Length + Count / Math.Abs(Count) * wrapCount * L_pen;
                                if (Count == 0L)
                                    myPen.iR = wrapPos + L_pen;
                                readCount += wrapCount;
                            }
                        }
                        // A short read, or a backward read that passed offset 0, leads to one of
                        // three moves: read the same file again from its other end, change
                        // directory, or stop.
                        if (readCount < Math.Abs(Count) || myPen.iR == -L_pen)
                        {
                            // When the file's boundary is not at its end and iR has not reached
                            // iW, the file holds more records at its other end, so iR jumps there
                            // and the same directory is read again.
                            if (myPen.iW != readStream.Length && myPen.iR != myPen.iW)
                            {
                                if (Count > 0)
                                    myPen.iR = 0L;
                                else
                                    myPen.iR = readStream.Length - L_pen;
                                continue;
                            }
                            // i moves by the sign of Count. Forward into a new directory starts at
                            // its oldest record, at ar_iW when the file's boundary is inside it
                            // and at 0 otherwise; backward starts at the record just before ar_iW.
                            i += Math.Abs(Count) / Count;
                            if (i >= 0 && i < myPen.arD.Length)
                            {
                                if (Count > 0)
                                {
                                    if (File.Exists(myPen.arD[i] + "\\" + myPen.Name + fileextPen))
                                    {
                                        FileInfo fileInfo = new FileInfo(myPen.arD[i] + "\\" + myPen.Name + fileextPen);
                                        if (fileInfo.Length != myPen.ar_iW[i])
                                            myPen.iR = myPen.ar_iW[i];
                                        else
                                            myPen.iR = 0L;
                                    }
                                }
                                else
                                    myPen.iR = myPen.ar_iW[i] - L_pen;
                                // iD follows the directory change so a later call resumes in the
                                // right directory.
                                myPen.iD = i;
                                continue;
                            }
                            // No directory is left in that direction: iR becomes -1, so the next
                            // GetBlock call returns at once.
                            myPen.iR = -1L;
                            break;
                        }
                    }
                    readStream.Close();
                    double value = 0.0;
                    long first;
                    // For a backward read only the last readCount records of the array were filled, so
                    // decoding starts at that offset. Example: Count = -10 with 4 records found
                    // decodes array slots 6 to 9.
                    if (Count >= 0)
                        first = 0L;
                    else
                        first = Math.Abs(Count) - readCount;
                    for (int j = 1; j <= readCount; j++)
                    {
                        if (BreakFlag)
                            break;
                        // Bytes 0 to 5 are the year after 2000, month, day, hour, minute and
                        // second; a value that forms no valid date throws, and the whole call
                        // returns false.
                        DateTime dB_dt = new DateTime(2000 + buf[(first + j - 1) * L_pen], buf[(first + j - 1) * L_pen + 1], buf[(first + j - 1) * L_pen + 2], buf[(first + j - 1) * L_pen + 3], buf[(first + j - 1) * L_pen + 4], buf[(first + j - 1) * L_pen + 5]);
                        // Bytes 6 to 9 are reinterpreted as a float in the machine's byte order
                        // and widened to double.
                        unsafe
                        {
                            fixed (byte* ptr = &buf[(first + j - 1) * L_pen + 6])
                                value = *(float*)ptr;
                        }
                        // Byte 14 is passed on as the record's code; bytes 10 to 13 are not read
                        // here.
                        byte pd_error = buf[(first + j - 1) * L_pen + 14];
                        arDB_db.Add(new DB.PenData(dB_dt, value, pd_error));
                    }
                    arDB = arDB_db;
                    return true;
                }
                catch (Exception)
                {
                    // On an exception arDB is the same list, holding whatever records were decoded
                    // before it.
                    if (readStream != null)
                        readStream.Close();
                    arDB = arDB_db;
                    return false;
                }
            }
        }

		/// <summary>
		/// Чтение блока данных для уставки
		/// </summary>
		/// <param name="mySet">Уставка с именем файла, индексами и указанием прочитанности</param>
		/// <param name="Count">Число точек, которые нужно прочитать (если число < 0, то назад от значения индекса)</param>
		/// <returns></returns>
        public bool GetBlock(Ust_Class mySet, long Count, out ArrayList arDB)
        {
            // Reads up to |Count| setting records in the same way as the pen overload, from 7-byte
            // records in directory\pen\setting.ust. The directory list comes from the parent pen
            // and the offsets from the setting's ar_iW. iR and iD on the setting carry the
            // position between calls.
            lock (this)
            {
                ArrayList arDB_db = new ArrayList();
                arDB = arDB_db;
                FileStream readStream = null;
                try
                {
                    // i starts at the setting's iD, which indexes the parent pen's directory list.
                    long i = mySet.iD;
                    long readCount = 0L;
                    byte[] buf = new byte[Math.Abs(Count) * L_set];
                    while (i >= 0L && i < mySet.ParentPen.arD.Length && readCount < Math.Abs(Count))
                    {
                        if (BreakFlag || mySet.iR == -1L)
                            return true;
                        // Path of the setting file in the pen's subfolder for directory i.
                        string path = mySet.ParentPen.arD[i] + "\\" + mySet.ParentPen.Name + "\\" + mySet.Name + fileextUst;
                        if (File.Exists(path))
                        {
                            readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                            if (readStream == null)
                            {
                                arDB = arDB_db;
                                return false;
                            }
                            if (mySet.iR > readStream.Length)
                            {
                                readStream?.Close();
                                arDB = arDB_db;
                                return false;
                            }
                            // As for pens, an out-of-range ar_iW value is replaced by the boundary
                            // found in the file.
                            mySet.iW = mySet.ar_iW[i];
                            if (mySet.iW < 0 || mySet.iW > readStream.Length)
                            {
                                if (!GetIndex(readStream, L_set, out long Index))
                                {
                                    readStream.Close();
                                    return false;
                                }
                                mySet.iW = Index;
                            }
                            long firstCount = Math.Abs(Count) - readCount;
                            long wrapCount = 0L;
                            long wrapPos = 0L;
                            if (Count >= 0L)
                            {
                                if (mySet.iR < mySet.iW)
                                {
                                    if (mySet.iR + (Count - 1 - readCount) * L_set > mySet.iW)
                                        firstCount = (mySet.iW - mySet.iR) / L_set;
                                }
                                else if (mySet.iR == mySet.iW && mySet.iW == readStream.Length)
                                {
                                    // When iR and iW both sit at the file end, nothing is left
                                    // forward in this file. No bytes are read, and the short count
                                    // moves on to the next directory.
                                    firstCount = 0L;
                                    wrapCount = 0L;
                                }
                                else if (mySet.iR + (Count - 1 - readCount) * L_set > readStream.Length)
                                {
                                    // Forward wrap as for pens, in 7-byte steps: length 70, iW 14,
                                    // iR 63 and three wanted give firstCount 1 and wrapCount 2,
                                    // capped at 14 / 7 = 2.
                                    firstCount = (readStream.Length - mySet.iR) / L_set;
                                    wrapCount = Count - readCount - firstCount;
                                    if (wrapCount * L_set > mySet.iW)
                                        wrapCount = mySet.iW / L_set;
                                }
                                readStream.Seek(mySet.iR, SeekOrigin.Begin);
                            }
                            else
                            {
                                long start;
                                if (mySet.iR < mySet.iW)
                                {
                                    // Backward start as for pens: iR 28, Count -3 and readCount 0
                                    // give 28 - 14 = 14, so records 14, 21 and 28 are read.
                                    start = mySet.iR + (Count + readCount + 1) * L_set;
                                    if (start < 0)
                                    {
                                        start = 0L;
                                        firstCount = mySet.iR / L_set + 1;
                                        wrapCount = Math.Abs(Count + readCount) - firstCount;
                                        if (readStream.Length - wrapCount * L_set < mySet.iW)
                                            wrapCount = (readStream.Length - mySet.iW) / L_set;
                                        wrapPos = readStream.Length - wrapCount * L_set;
                                    }
                                }
                                else if (firstCount * L_set > mySet.iR - mySet.iW)
                                {
                                    firstCount = (mySet.iR - mySet.iW) / L_set;
                                    start = mySet.iW;
                                }
                                else
                                    start = mySet.iR - firstCount * L_set;
                                readStream.Seek(start, SeekOrigin.Begin);
                            }
                            // Buffer placement is the same as for pens: forward from the front,
                            // backward from the back.
                            if (Count >= 0L)
                                readStream.Read(buf, (int)(readCount * L_set), (int)(firstCount * L_set));
                            else
                                readStream.Read(buf, (int)((Math.Abs(Count) - readCount - firstCount) * L_set), (int)(firstCount * L_set));
                            if (Count != 0L)
                                mySet.iR += (Count / Math.Abs(Count)) * firstCount * L_set;
                            else
                                mySet.iR += L_set;
                            readCount += firstCount;
                            if (wrapCount > 0L && !BreakFlag)
                            {
                                readStream.Seek(wrapPos, SeekOrigin.Begin);
                                if (Count >= 0L)
                                    readStream.Read(buf, (int)(readCount * L_set), (int)(wrapCount * L_set));
                                else
                                    readStream.Read(buf, (int)((Math.Abs(Count) - readCount - wrapCount) * L_set), (int)(wrapCount * L_set));
                                if (Count > 0L)
                                    mySet.iR = wrapPos + Count / Math.Abs(Count) * wrapCount * L_set;
                                if (Count < 0L)
                                    mySet.iR = readStream.Length + Count / Math.Abs(Count) * wrapCount * L_set;
                                if (Count == 0L)
                                    mySet.iR = wrapPos + L_set;
                                readCount += wrapCount;
                            }
                        }
                        if (readCount < Math.Abs(Count) || mySet.iR == -L_set)
                        {
                            if (mySet.iW != readStream.Length && mySet.iR != mySet.iW)
                            {
                                if (Count > 0L)
                                    mySet.iR = 0L;
                                else
                                    mySet.iR = readStream.Length - L_set;
                                continue;
                            }
                            // Directory change follows the sign of Count, using the parent pen's
                            // list.
                            i += Math.Abs(Count) / Count;
                            if (i >= 0L && i < mySet.ParentPen.arD.Length)
                            {
                                if (Count > 0L)
                                {
                                    if (File.Exists(mySet.ParentPen.arD[i] + "\\" + mySet.ParentPen.Name + "\\" + mySet.Name + fileextUst))
                                    {
                                        FileInfo fileInfo = new FileInfo(mySet.ParentPen.arD[i] + "\\" + mySet.ParentPen.Name + "\\" + mySet.Name + fileextUst);
                                        if (fileInfo.Length != mySet.ar_iW[i])
                                            mySet.iR = mySet.ar_iW[i];
                                        else
                                            mySet.iR = 0L;
                                    }
                                }
                                else
                                    mySet.iR = mySet.ar_iW[i] - L_set;
                                mySet.iD = i;
                                continue;
                            }
                            // No directory left: iR becomes -1 and the loop ends.
                            mySet.iR = -1L;
                            break;
                        }
                    }
                    readStream.Close();
                    long first;
                    if (Count >= 0L)
                        first = 0L;
                    else
                        first = Math.Abs(Count) - readCount;
                    for (int j = 1; j <= readCount; j++)
                    {
                        try
                        {
                            if (BreakFlag)
                                break;
                            // Time bytes are decoded as in the pen records.
                            DateTime dB_dt = new DateTime(2000 + buf[(first + j - 1) * L_set], buf[(first + j - 1) * L_set + 1], buf[(first + j - 1) * L_set + 2], buf[(first + j - 1) * L_set + 3], buf[(first + j - 1) * L_set + 4], buf[(first + j - 1) * L_set + 5]);
                            // Byte 6 becomes the boolean value: zero is false and any other byte
                            // true.
                            byte sd_value = buf[(first + j - 1) * L_set + 6];
                            // A record with a bad date is skipped and readCount is lowered, so the count
                            // no longer matches the records added.
                            arDB_db.Add(new DB.SetData(dB_dt, Convert.ToBoolean(sd_value)));
                        }
                        catch (Exception)
                        {
                            readCount--;
                        }
                    }
                    // The list holds only the records whose dates could be built.
                    arDB = arDB_db;
                    return true;
                }
                catch (Exception)
                {
                    if (readStream != null)
                        readStream.Close();
                    arDB = arDB_db;
                    return false;
                }
            }
        }

		/// <summary>
		/// Чтение блока данных для уставки
		/// </summary>
		/// <param name="mySet">Уставка с именем файла, индексами и указанием прочитанности</param>
		/// <param name="Count">Число точек, которые нужно прочитать (если число < 0, то назад от значения индекса)</param>
		/// <returns></returns>
        public bool GetBlock(Trend_Class mySet, long Count, out ArrayList arDB)
        {
            // Reads up to |Count| trend records from directory\pen\trend.trd, with the same steps
            // and position handling as the setting overload.
            lock (this)
            {
                ArrayList arDB_db = new ArrayList();
                arDB = arDB_db;
                FileStream readStream = null;
                try
                {
                    long i = mySet.iD;
                    long readCount = 0L;
                    byte[] buf = new byte[Math.Abs(Count) * L_set];
                    while (i >= 0L && i < mySet.ParentPen.arD.Length && readCount < Math.Abs(Count))
                    {
                        if (BreakFlag || mySet.iR == -1L)
                            return true;
                        // The trend file sits in the pen's subfolder like a setting file.
                        string path = mySet.ParentPen.arD[i] + "\\" + mySet.ParentPen.Name + "\\" + mySet.Name + fileextTrend;
                        if (File.Exists(path))
                        {
                            readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                            if (readStream == null)
                            {
                                arDB = arDB_db;
                                return false;
                            }
                            if (mySet.iR > readStream.Length)
                            {
                                readStream?.Close();
                                arDB = arDB_db;
                                return false;
                            }
                            mySet.iW = mySet.ar_iW[i];
                            // An ar_iW value outside the file is replaced by the boundary found in
                            // the file.
                            if (mySet.iW < 0 || mySet.iW > readStream.Length)
                            {
                                if (!GetIndex(readStream, L_set, out long Index))
                                {
                                    readStream.Close();
                                    return false;
                                }
                                mySet.iW = Index;
                            }
                            long firstCount = Math.Abs(Count) - readCount;
                            long wrapCount = 0L;
                            long wrapPos = 0L;
                            if (Count >= 0L)
                            {
                                if (mySet.iR < mySet.iW)
                                {
                                    if (mySet.iR + (Count - 1 - readCount) * L_set > mySet.iW)
                                        firstCount = (mySet.iW - mySet.iR) / L_set;
                                }
                                else if (mySet.iR == mySet.iW && mySet.iW == readStream.Length)
                                {
                                    // Nothing forward remains when iR and iW both equal the file
                                    // length.
                                    firstCount = 0L;
                                    wrapCount = 0L;
                                }
                                else if (mySet.iR + (Count - 1 - readCount) * L_set > readStream.Length)
                                {
                                    firstCount = (readStream.Length - mySet.iR) / L_set;
                                    wrapCount = Count - readCount - firstCount;
                                    if (wrapCount * L_set > mySet.iW)
                                        wrapCount = mySet.iW / L_set;
                                }
                                readStream.Seek(mySet.iR, SeekOrigin.Begin);
                            }
                            else
                            {
                                long start;
                                if (mySet.iR < mySet.iW)
                                {
                                    start = mySet.iR + (Count + readCount + 1) * L_set;
                                    if (start < 0)
                                    {
                                        start = 0L;
                                        firstCount = mySet.iR / L_set + 1;
                                        wrapCount = Math.Abs(Count + readCount) - firstCount;
                                        if (readStream.Length - wrapCount * L_set < mySet.iW)
                                            wrapCount = (readStream.Length - mySet.iW) / L_set;
                                        wrapPos = readStream.Length - wrapCount * L_set;
                                    }
                                }
                                else if (firstCount * L_set > mySet.iR - mySet.iW)
                                {
                                    firstCount = (mySet.iR - mySet.iW) / L_set;
                                    start = mySet.iW;
                                }
                                else
                                    start = mySet.iR - firstCount * L_set;
                                readStream.Seek(start, SeekOrigin.Begin);
                            }
                            if (Count >= 0L)
                                readStream.Read(buf, (int)(readCount * L_set), (int)(firstCount * L_set));
                            else
                                readStream.Read(buf, (int)((Math.Abs(Count) - readCount - firstCount) * L_set), (int)(firstCount * L_set));
                            if (Count != 0L)
                                mySet.iR += (Count / Math.Abs(Count)) * firstCount * L_set;
                            else
                                mySet.iR += L_set;
                            readCount += firstCount;
                            if (wrapCount > 0L && !BreakFlag)
                            {
                                readStream.Seek(wrapPos, SeekOrigin.Begin);
                                if (Count >= 0L)
                                    readStream.Read(buf, (int)(readCount * L_set), (int)(wrapCount * L_set));
                                else
                                    readStream.Read(buf, (int)((Math.Abs(Count) - readCount - wrapCount) * L_set), (int)(wrapCount * L_set));
                                if (Count > 0L)
                                    mySet.iR = wrapPos + Count / Math.Abs(Count) * wrapCount * L_set;
                                if (Count < 0L)
                                    mySet.iR = readStream.Length + Count / Math.Abs(Count) * wrapCount * L_set;
                                if (Count == 0L)
                                    mySet.iR = wrapPos + L_set;
                                readCount += wrapCount;
                            }
                        }
                        // Short reads wrap within the file, change directory or stop, as for
                        // settings.
                        if (readCount < Math.Abs(Count) || mySet.iR == -L_set)
                        {
                            if (mySet.iW != readStream.Length && mySet.iR != mySet.iW)
                            {
                                if (Count > 0L)
                                    mySet.iR = 0L;
                                else
                                    mySet.iR = readStream.Length - L_set;
                                continue;
                            }
                            i += Math.Abs(Count) / Count;
                            if (i >= 0L && i < mySet.ParentPen.arD.Length)
                            {
                                if (Count > 0L)
                                {
                                    if (File.Exists(mySet.ParentPen.arD[i] + "\\" + mySet.ParentPen.Name + "\\" + mySet.Name + fileextTrend))
                                    {
                                        FileInfo fileInfo = new FileInfo(mySet.ParentPen.arD[i] + "\\" + mySet.ParentPen.Name + "\\" + mySet.Name + fileextTrend);
                                        if (fileInfo.Length != mySet.ar_iW[i])
                                            mySet.iR = mySet.ar_iW[i];
                                        else
                                            mySet.iR = 0L;
                                    }
                                }
                                else
                                    mySet.iR = mySet.ar_iW[i] - L_set;
                                mySet.iD = i;
                                continue;
                            }
                            mySet.iR = -1L;
                            break;
                        }
                    }
                    readStream.Close();
                    long first;
                    if (Count >= 0L)
                        first = 0L;
                    else
                        first = Math.Abs(Count) - readCount;
                    for (int j = 1; j <= readCount; j++)
                    {
                        if (BreakFlag)
                            break;
                        // Unlike the setting overload, a record with an invalid date here throws
                        // out of the loop and fails the whole call.
                        DateTime dB_dt = new DateTime(2000 + buf[(first + j - 1) * L_set], buf[(first + j - 1) * L_set + 1], buf[(first + j - 1) * L_set + 2], buf[(first + j - 1) * L_set + 3], buf[(first + j - 1) * L_set + 4], buf[(first + j - 1) * L_set + 5]);
                        byte sd_value = buf[(first + j - 1) * L_set + 6];
                        // Byte 6 gives the boolean value: zero is false, anything else true.
                        arDB_db.Add(new DB.SetData(dB_dt, Convert.ToBoolean(sd_value)));
                    }
                    arDB = arDB_db;
                    return true;
                }
                catch (Exception)
                {
                    if (readStream != null)
                        readStream.Close();
                    arDB = arDB_db;
                    return false;
                }
            }
        }

		/// <summary>
		/// Чтение блока данных для уставки
		/// </summary>
		/// <param name="mySet">Уставка с именем файла, индексами и указанием прочитанности</param>
		/// <param name="Count">Число точек, которые нужно прочитать (если число < 0, то назад от значения индекса)</param>
		/// <returns></returns>
        public bool GetBlock(Event_Class mySet, long Count, out ArrayList arDB)
        {
            // Reads up to |Count| event records from directory\event.evt, using the event's own
            // directory list, with the pen overload's position handling and 7-byte records.
            lock (this)
            {
                ArrayList arDB_db = new ArrayList();
                arDB = arDB_db;
                FileStream readStream = null;
                try
                {
                    long i = mySet.iD;
                    long readCount = 0L;
                    byte[] buf = new byte[Math.Abs(Count) * L_set];
                    while (i >= 0L && i < mySet.arD.Length && readCount < Math.Abs(Count))
                    {
                        if (BreakFlag || mySet.iR == -1L)
                            return true;
                        // Event files sit directly in the dated directory.
                        string path = mySet.arD[i] + "\\" + mySet.Name + fileextEvent;
                        if (File.Exists(path))
                        {
                            readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                            if (readStream == null)
                            {
                                arDB = arDB_db;
                                return false;
                            }
                            if (mySet.iR > readStream.Length)
                            {
                                readStream?.Close();
                                arDB = arDB_db;
                                return false;
                            }
                            mySet.iW = mySet.ar_iW[i];
                            if (mySet.iW < 0 || mySet.iW > readStream.Length)
                            {
                                if (!GetIndex(readStream, L_set, out long Index))
                                {
                                    readStream.Close();
                                    return false;
                                }
                                mySet.iW = Index;
                            }
                            long firstCount = Math.Abs(Count) - readCount;
                            long wrapCount = 0L;
                            long wrapPos = 0L;
                            if (Count >= 0L)
                            {
                                // Forward reading from before iW stops at iW.
                                if (mySet.iR < mySet.iW)
                                {
                                    if (mySet.iR + (Count - 1 - readCount) * L_set > mySet.iW)
                                        firstCount = (mySet.iW - mySet.iR) / L_set;
                                }
                                else if (mySet.iR + (Count - 1 - readCount) * L_set > readStream.Length)
                                {
                                    // Forward reading from at or after iW wraps to offset 0, at
                                    // most up to iW.
                                    firstCount = (readStream.Length - mySet.iR) / L_set;
                                    wrapCount = Count - readCount - firstCount;
                                    if (wrapCount * L_set > mySet.iW)
                                        wrapCount = mySet.iW / L_set;
                                }
                                readStream.Seek(mySet.iR, SeekOrigin.Begin);
                            }
                            else
                            {
                                long start;
                                if (mySet.iR < mySet.iW)
                                {
                                    // Backward start, clamped at offset 0 with the rest read from
                                    // the tail.
                                    start = mySet.iR + (Count + readCount + 1) * L_set;
                                    if (start < 0)
                                    {
                                        start = 0L;
                                        firstCount = mySet.iR / L_set + 1;
                                        wrapCount = Math.Abs(Count + readCount) - firstCount;
                                        if (readStream.Length - wrapCount * L_set < mySet.iW)
                                            wrapCount = (readStream.Length - mySet.iW) / L_set;
                                        wrapPos = readStream.Length - wrapCount * L_set;
                                    }
                                }
                                else if (firstCount * L_set > mySet.iR - mySet.iW)
                                {
                                    firstCount = (mySet.iR - mySet.iW) / L_set;
                                    start = mySet.iW;
                                }
                                else
                                    start = mySet.iR - firstCount * L_set;
                                readStream.Seek(start, SeekOrigin.Begin);
                            }
                            if (Count >= 0L)
                                readStream.Read(buf, (int)(readCount * L_set), (int)(firstCount * L_set));
                            else
                                readStream.Read(buf, (int)((Math.Abs(Count) - readCount - firstCount) * L_set), (int)(firstCount * L_set));
                            if (Count != 0L)
                                mySet.iR += (Count / Math.Abs(Count)) * firstCount * L_set;
                            else
                                mySet.iR += L_set;
                            readCount += firstCount;
                            if (wrapCount > 0L && !BreakFlag)
                            {
                                readStream.Seek(wrapPos, SeekOrigin.Begin);
                                if (Count >= 0L)
                                    readStream.Read(buf, (int)(readCount * L_set), (int)(wrapCount * L_set));
                                else
                                    readStream.Read(buf, (int)((Math.Abs(Count) - readCount - wrapCount) * L_set), (int)(wrapCount * L_set));
                                if (Count > 0L)
                                    mySet.iR = wrapPos + Count / Math.Abs(Count) * wrapCount * L_set;
                                if (Count < 0L)
                                    mySet.iR = readStream.Length + Count / Math.Abs(Count) * wrapCount * L_set;
                                if (Count == 0L)
                                    mySet.iR = wrapPos + L_set;
                                readCount += wrapCount;
                            }
                        }
                        // Short reads wrap within the file, change directory or stop, as for pens.
                        if (readCount < Math.Abs(Count) || mySet.iR == -L_set)
                        {
                            if (mySet.iW != readStream.Length && mySet.iR != mySet.iW)
                            {
                                if (Count > 0L)
                                    mySet.iR = 0L;
                                else
                                    mySet.iR = readStream.Length - L_set;
                                continue;
                            }
                            // Directory change uses the event's own list.
                            i += Math.Abs(Count) / Count;
                            if (i >= 0L && i < mySet.arD.Length)
                            {
                                if (Count > 0L)
                                {
                                    if (File.Exists(mySet.arD[i] + "\\" + mySet.Name + fileextEvent))
                                    {
                                        FileInfo fileInfo = new FileInfo(mySet.arD[i] + "\\" + mySet.Name + fileextEvent);
                                        if (fileInfo.Length != mySet.ar_iW[i])
                                            mySet.iR = mySet.ar_iW[i];
                                        else
                                            mySet.iR = 0L;
                                    }
                                }
                                else
                                    mySet.iR = mySet.ar_iW[i] - L_set;
                                mySet.iD = i;
                                continue;
                            }
                            mySet.iR = -1L;
                            break;
                        }
                    }
                    readStream.Close();
                    long first;
                    if (Count >= 0L)
                        first = 0L;
                    else
                        first = Math.Abs(Count) - readCount;
                    for (int j = 1; j <= readCount; j++)
                    {
                        if (BreakFlag)
                            break;
                        // Time bytes and byte 6 are decoded as for setting records.
                        DateTime dB_dt = new DateTime(2000 + buf[(first + j - 1) * L_set], buf[(first + j - 1) * L_set + 1], buf[(first + j - 1) * L_set + 2], buf[(first + j - 1) * L_set + 3], buf[(first + j - 1) * L_set + 4], buf[(first + j - 1) * L_set + 5]);
                        byte sd_value = buf[(first + j - 1) * L_set + 6];
                        arDB_db.Add(new DB.SetData(dB_dt, Convert.ToBoolean(sd_value)));
                    }
                    arDB = arDB_db;
                    return true;
                }
                catch (Exception)
                {
                    if (readStream != null)
                        readStream.Close();
                    arDB = arDB_db;
                    return false;
                }
            }
        }

		/// <summary>
		/// Чтение блока данных для уставки
		/// </summary>
		/// <param name="mySet">Уставка с именем файла, индексами и указанием прочитанности</param>
		/// <param name="Count">Число точек, которые нужно прочитать (если число < 0, то назад от значения индекса)</param>
		/// <returns></returns>
        public bool GetBlock(Relay_Class mySet, long Count, out ArrayList arDB)
        {
            // Reads up to |Count| relay records from directory\relay.rel, using the relay's own
            // directory list, with the same steps as the event overload.
            lock (this)
            {
                ArrayList arDB_db = new ArrayList();
                arDB = arDB_db;
                FileStream readStream = null;
                try
                {
                    long i = mySet.iD;
                    long readCount = 0L;
                    byte[] buf = new byte[Math.Abs(Count) * L_set];
                    while (i >= 0L && i < mySet.arD.Length && readCount < Math.Abs(Count))
                    {
                        if (BreakFlag || mySet.iR == -1L)
                            return true;
                        // Relay files sit directly in the dated directory.
                        string path = mySet.arD[i] + "\\" + mySet.Name + fileextRele;
                        if (File.Exists(path))
                        {
                            readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                            if (readStream == null)
                            {
                                arDB = arDB_db;
                                return false;
                            }
                            if (mySet.iR > readStream.Length)
                            {
                                readStream?.Close();
                                arDB = arDB_db;
                                return false;
                            }
                            mySet.iW = mySet.ar_iW[i];
                            if (mySet.iW < 0 || mySet.iW > readStream.Length)
                            {
                                if (!GetIndex(readStream, L_set, out long Index))
                                {
                                    readStream.Close();
                                    return false;
                                }
                                mySet.iW = Index;
                            }
                            long firstCount = Math.Abs(Count) - readCount;
                            long wrapCount = 0L;
                            long wrapPos = 0L;
                            if (Count >= 0L)
                            {
                                if (mySet.iR < mySet.iW)
                                {
                                    if (mySet.iR + (Count - 1 - readCount) * L_set > mySet.iW)
                                        firstCount = (mySet.iW - mySet.iR) / L_set;
                                }
                                else if (mySet.iR + (Count - 1 - readCount) * L_set > readStream.Length)
                                {
                                    // Forward wrap: the rest after the file end is read from
                                    // offset 0, at most up to iW.
                                    firstCount = (readStream.Length - mySet.iR) / L_set;
                                    wrapCount = Count - readCount - firstCount;
                                    if (wrapCount * L_set > mySet.iW)
                                        wrapCount = mySet.iW / L_set;
                                }
                                readStream.Seek(mySet.iR, SeekOrigin.Begin);
                            }
                            else
                            {
                                long start;
                                if (mySet.iR < mySet.iW)
                                {
                                    // Backward start one record past the wanted count below iR,
                                    // clamped at offset 0.
                                    start = mySet.iR + (Count + readCount + 1) * L_set;
                                    if (start < 0)
                                    {
                                        start = 0L;
                                        firstCount = mySet.iR / L_set + 1;
                                        wrapCount = Math.Abs(Count + readCount) - firstCount;
                                        if (readStream.Length - wrapCount * L_set < mySet.iW)
                                            wrapCount = (readStream.Length - mySet.iW) / L_set;
                                        wrapPos = readStream.Length - wrapCount * L_set;
                                    }
                                }
                                else if (firstCount * L_set > mySet.iR - mySet.iW)
                                {
                                    firstCount = (mySet.iR - mySet.iW) / L_set;
                                    start = mySet.iW;
                                }
                                else
                                    start = mySet.iR - firstCount * L_set;
                                readStream.Seek(start, SeekOrigin.Begin);
                            }
                            if (Count >= 0L)
                                readStream.Read(buf, (int)(readCount * L_set), (int)(firstCount * L_set));
                            else
                                readStream.Read(buf, (int)((Math.Abs(Count) - readCount - firstCount) * L_set), (int)(firstCount * L_set));
                            if (Count != 0L)
                                mySet.iR += (Count / Math.Abs(Count)) * firstCount * L_set;
                            else
                                mySet.iR += L_set;
                            readCount += firstCount;
                            if (wrapCount > 0L && !BreakFlag)
                            {
                                readStream.Seek(wrapPos, SeekOrigin.Begin);
                                if (Count >= 0L)
                                    readStream.Read(buf, (int)(readCount * L_set), (int)(wrapCount * L_set));
                                else
                                    readStream.Read(buf, (int)((Math.Abs(Count) - readCount - wrapCount) * L_set), (int)(wrapCount * L_set));
                                if (Count > 0L)
                                    mySet.iR = wrapPos + Count / Math.Abs(Count) * wrapCount * L_set;
                                if (Count < 0L)
                                    mySet.iR = readStream.Length + Count / Math.Abs(Count) * wrapCount * L_set;
                                if (Count == 0L)
                                    mySet.iR = wrapPos + L_set;
                                readCount += wrapCount;
                            }
                        }
                        if (readCount < Math.Abs(Count) || mySet.iR == -L_set)
                        {
                            if (mySet.iW != readStream.Length && mySet.iR != mySet.iW)
                            {
                                if (Count > 0L)
                                    mySet.iR = 0L;
                                else
                                    mySet.iR = readStream.Length - L_set;
                                continue;
                            }
                            // Directory change uses the relay's own list.
                            i += Math.Abs(Count) / Count;
                            if (i >= 0L && i < mySet.arD.Length)
                            {
                                if (Count > 0L)
                                {
                                    if (File.Exists(mySet.arD[i] + "\\" + mySet.Name + fileextRele))
                                    {
                                        FileInfo fileInfo = new FileInfo(mySet.arD[i] + "\\" + mySet.Name + fileextRele);
                                        if (fileInfo.Length != mySet.ar_iW[i])
                                            mySet.iR = mySet.ar_iW[i];
                                        else
                                            mySet.iR = 0L;
                                    }
                                }
                                else
                                    mySet.iR = mySet.ar_iW[i] - L_set;
                                mySet.iD = i;
                                continue;
                            }
                            mySet.iR = -1L;
                            break;
                        }
                    }
                    readStream.Close();
                    long first;
                    if (Count >= 0L)
                        first = 0L;
                    else
                        first = Math.Abs(Count) - readCount;
                    for (int j = 1; j <= readCount; j++)
                    {
                        if (BreakFlag)
                            break;
                        // Time bytes and byte 6 are decoded as for setting records.
                        DateTime dB_dt = new DateTime(2000 + buf[(first + j - 1) * L_set], buf[(first + j - 1) * L_set + 1], buf[(first + j - 1) * L_set + 2], buf[(first + j - 1) * L_set + 3], buf[(first + j - 1) * L_set + 4], buf[(first + j - 1) * L_set + 5]);
                        byte sd_value = buf[(first + j - 1) * L_set + 6];
                        arDB_db.Add(new DB.SetData(dB_dt, Convert.ToBoolean(sd_value)));
                    }
                    arDB = arDB_db;
                    return true;
                }
                catch (Exception)
                {
                    if (readStream != null)
                        readStream.Close();
                    arDB = arDB_db;
                    return false;
                }
            }
        }

		/// <summary>
		/// Чтение очередной строки настроек из потока
		/// </summary>
		/// <param name="readStream">Поток чтения</param>
        public bool ReadSets(FileStream readStream, string sName, out string strRazm)
        {
            // Reads the text stored for one pen in a pen.txt stream. The file is read as pairs of
            // lines, a header {name} followed by one value line. On a match strRazm gets the
            // trimmed value line and the result is true; when no header matches the result is
            // false and strRazm stays empty.
            lock (this)
            {
                strRazm = "";
                // A null stream returns false at once.
                if (readStream == null)
                    return false;
                // Closing the StreamReader also closes the FileStream under it, so the caller's
                // later Close runs on a stream that is already closed.
                StreamReader streamReader = new StreamReader(readStream);
                try
                {
                    string line;
                    while ((line = streamReader.ReadLine()) != null)
                    {
                        if (BreakFlag)
                        {
                            streamReader.Close();
                            return BreakFlag;
                        }
                        // IndexOf(...) == 0 tests that the line starts with the header, so "{P01}"
                        // also matches a line "{P01} extra".
                        if (line.IndexOf("{" + sName + "}") == 0)
                        {
                            // The line after the header is the value; breaking here keeps it in
                            // line for the result.
                            line = streamReader.ReadLine();
                            break;
                        }
                        // A non-matching header skips its value line, so the next read lands on
                        // the next header.
                        streamReader.ReadLine();
                    }
                    if (line != null)
                        strRazm = line.Trim();
                    streamReader?.Close();
                    // line is null only when the end of the stream came before a match.
                    return line != null;
                }
                catch (Exception)
                {
                    // Any read error closes the reader and returns false.
                    streamReader?.Close();
                    return false;
                }
            }
        }

		/// <summary>
		/// Чтение параметров уставки из потока
		/// </summary>
		/// <param name="readStream">Поток чтения</param>
        public bool ReadSets(FileStream readStream, string sName, string sParentName, out float Value, out float Gister, out byte Type, out byte Major, out int TimeOut)
        {
            // Reads the parameters of one setting from a ust.txt stream. Entries are six-line
            // blocks: the header {pen|setting}, then Value, Gister, Type, Major and TimeOut. On a
            // match all five outputs are filled and the result is true; every output stays zero
            // when nothing matches.
            lock (this)
            {
                Value = 0f;
                Gister = 0f;
                Type = 0;
                Major = 0;
                TimeOut = 0;
                // A null stream returns false with all outputs at zero.
                if (readStream == null)
                    return false;
                StreamReader streamReader = new StreamReader(readStream);
                try
                {
                    string line;
                    while ((line = streamReader.ReadLine()) != null)
                    {
                        if (BreakFlag)
                        {
                            streamReader.Close();
                            return BreakFlag;
                        }
                        // The header joins the parent pen's name and the setting's name with "|".
                        if (line.IndexOf("{" + sParentName + "|" + sName + "}") == 0)
                        {
                            line = streamReader.ReadLine();
                            // Value, Gister and TimeOut lines hold four bytes written as three
                            // decimal digits each. Example: 001002003004 gives bytes 1, 2, 3 and
                            // 4.
                            byte[] bytes = new byte[4];
                            for (int i = 0; i < bytes.Length; i++)
                            {
                                if (BreakFlag)
                                {
                                    streamReader.Close();
                                    readStream.Close();
                                    return BreakFlag;
                                }
                                // A line shorter than twelve characters or with a digit group over
                                // 255 throws, and the method returns false.
                                string digits = line.Substring(i * 3, 3);
                                bytes[i] = Convert.ToByte(digits);
                            }
                            // The four bytes are reinterpreted as a float in the machine's byte
                            // order.
                            unsafe
                            {
                                fixed (byte* ptr = &bytes[0])
                                    Value = *(float*)ptr;
                            }
                            line = streamReader.ReadLine();
                            for (int i = 0; i < bytes.Length; i++)
                            {
                                if (BreakFlag)
                                {
                                    streamReader.Close();
                                    readStream.Close();
                                    return BreakFlag;
                                }
                                string digits = line.Substring(i * 3, 3);
                                bytes[i] = Convert.ToByte(digits);
                            }
                            unsafe
                            {
                                fixed (byte* ptr = &bytes[0])
                                    Gister = *(float*)ptr;
                            }
                            line = streamReader.ReadLine();
                            line = line.Trim();
                            // Type and Major lines are parsed as hexadecimal after trimming.
                            // Example: "1F" gives 31.
                            Type = Convert.ToByte(line, 16);
                            line = streamReader.ReadLine();
                            line = line.Trim();
                            Major = Convert.ToByte(line, 16);
                            // TimeOut uses the same twelve-digit format, reinterpreted as a 32-bit
                            // integer.
                            line = streamReader.ReadLine();
                            for (int i = 0; i < bytes.Length; i++)
                            {
                                if (BreakFlag)
                                {
                                    streamReader.Close();
                                    readStream.Close();
                                    return BreakFlag;
                                }
                                string digits = line.Substring(i * 3, 3);
                                bytes[i] = Convert.ToByte(digits);
                            }
                            unsafe
                            {
                                fixed (byte* ptr = &bytes[0])
                                    TimeOut = *(int*)ptr;
                            }
                            break;
                        }
                        // A non-matching header skips the five parameter lines of its block.
                        for (int j = 1; j <= 5; j++)
                            streamReader.ReadLine();
                    }
                    streamReader?.Close();
                    // True only when the matching block was read; line is null when the stream
                    // ended first.
                    return line != null;
                }
                catch (Exception)
                {
                    streamReader?.Close();
                    return false;
                }
            }
        }

		/// <summary>
		/// Чтение параметров тренда из потока
		/// </summary>
		/// <param name="readStream">Поток чтения</param>
        public bool ReadSets(FileStream readStream, string sName, string sParentName, out float Value, out byte Type, out int TimeTrend)
        {
            // Reads the parameters of one trend from a trend.txt stream. Entries are four-line
            // blocks: the header {pen|trend}, then Value in the twelve-digit byte format, Type in
            // hexadecimal and TimeTrend in the twelve-digit format read as an integer.
            lock (this)
            {
                Value = 0f;
                Type = 0;
                TimeTrend = 0;
                if (readStream == null)
                    return false;
                StreamReader streamReader = new StreamReader(readStream);
                try
                {
                    string line;
                    while ((line = streamReader.ReadLine()) != null)
                    {
                        if (BreakFlag)
                        {
                            streamReader.Close();
                            return BreakFlag;
                        }
                        // Same header form as for settings: parent pen name, "|", trend name.
                        if (line.IndexOf("{" + sParentName + "|" + sName + "}") == 0)
                        {
                            line = streamReader.ReadLine();
                            byte[] bytes = new byte[4];
                            for (int i = 0; i < bytes.Length; i++)
                            {
                                if (BreakFlag)
                                {
                                    streamReader.Close();
                                    readStream.Close();
                                    return BreakFlag;
                                }
                                string digits = line.Substring(i * 3, 3);
                                bytes[i] = Convert.ToByte(digits);
                            }
                            unsafe
                            {
                                fixed (byte* ptr = &bytes[0])
                                    Value = *(float*)ptr;
                            }
                            // Type is parsed as hexadecimal after trimming.
                            line = streamReader.ReadLine();
                            line = line.Trim();
                            Type = Convert.ToByte(line, 16);
                            // TimeTrend is four bytes in three-digit groups, reinterpreted as a
                            // 32-bit integer.
                            line = streamReader.ReadLine();
                            for (int i = 0; i < bytes.Length; i++)
                            {
                                if (BreakFlag)
                                {
                                    streamReader.Close();
                                    readStream.Close();
                                    return BreakFlag;
                                }
                                string digits = line.Substring(i * 3, 3);
                                bytes[i] = Convert.ToByte(digits);
                            }
                            unsafe
                            {
                                fixed (byte* ptr = &bytes[0])
                                    TimeTrend = *(int*)ptr;
                            }
                            break;
                        }
                        // A non-matching header skips its three parameter lines.
                        for (int j = 1; j <= 3; j++)
                            streamReader.ReadLine();
                    }
                    streamReader?.Close();
                    return line != null;
                }
                catch (Exception)
                {
                    streamReader?.Close();
                    return false;
                }
            }
        }



		/// <summary>
		/// Поиск значения параметра строго между DT и между значениями дробей
		/// (необеходимо, чтобы выполнялись условия
		///		myPen.iD > 0
		///		myPen.iS = 0 || myPen.iS = myPen.ar_iW[myPen.iD]
		///	)
		/// </summary>
		/// <param name="myPen">Параметр, в котором будет производиться поиск</param>
		/// <param name="DT_Start">Минимальное время вхождения параметра</param>
		/// <param name="DT_Finish">Максимальное время вхождения параметра</param>
		/// <param name="Value_Start">Минимальное значение параметра</param>
		/// <param name="Value_Finish">Максимальное значение параметра</param>
		/// <param name="Err">Тип данных параметра : 0 - линейный, 1 - trend, > 1 - любой</param>
		/// <param name="Next">1 - продолжение прерванного поиска, 0 - новый поиск</param>
		/// <param name="PD">Найденное значение параметра</param>
		/// <returns></returns>
        public bool Search(Pen_Class myPen, DateTime DT_start, DateTime DT_finish, double Value_start, double Value_finish, byte Err, bool Next, out DB.PenData PD)
        {
            // Scans a pen's records in file order for the next one whose value lies in
            // [Value_start, Value_finish] and whose code fits Err. The time range is given by
            // DT_start and DT_finish, where DateTime.MinValue means unbounded. With Next false a
            // new search sets its start in iDS and iS and sizes SearchSize for progress. With Next
            // true the scan resumes where the last call stopped, and the match comes back in PD.
            lock (this)
            {
                FileStream readStream = null;
                // A new search clears the device's progress value and the record counter.
                if (!Next)
                {
                    myPen.ParentDevice.CopyValue = 0;
                    SearchCount = 0L;
                }
                // PD starts with minimum values and is replaced only when a match is found.
                PD = new DB.PenData(DateTime.MinValue, double.MinValue, 0);
                // Err values above 1 return false before anything is read.
                if (Err > 1)
                    return false;
                try
                {
                    if (!Next)
                    {
                        long startPos = -1L;
                        long endPos = -1L;
                        long startDir = -1L;
                        long endDir = -1L;
                        // A start time after the pen's first time is located with GetIndex type 1,
                        // the first record at or after DT_start, in the first directory whose last
                        // time reaches DT_start.
                        if (DT_start != DateTime.MinValue && DT_start > myPen.StartTime)
                        {
                            int i;
                            for (i = 0; i < myPen.arD.Length; i++)
                            {
                                if (DT_start <= myPen.arDT2[i])
                                {
                                    string path = myPen.arD[i] + "\\" + myPen.Name + fileextPen;
                                    if (File.Exists(path))
                                    {
                                        readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                                        // GetIndex returns true when BreakFlag is set, so the
                                        // search can continue from whatever startPos holds.
                                        if (GetIndex(readStream, DT_start, 1, myPen.ar_iW[i], L_pen, out startPos))
                                        {
                                            readStream.Close();
                                            startDir = i;
                                            break;
                                        }
                                        readStream?.Close();
                                    }
                                }
                            }
                            // No directory ends at or after DT_start, so progress is set to 100
                            // and the search ends.
                            if (i >= myPen.arD.Length)
                            {
                                myPen.ParentDevice.CopyValue = 100;
                                return false;
                            }
                        }
                        else
                        {
                            // Without a usable start time the search begins at the oldest record
                            // of the first directory with data: at ar_iW when the file length
                            // differs from it, otherwise at offset 0.
                            for (int j = 0; j < myPen.ar_iW.Length; j++)
                            {
                                if (myPen.ar_iW[j] == -1L)
                                    continue;
                                string path = myPen.arD[j] + "\\" + myPen.Name + fileextPen;
                                if (File.Exists(path))
                                {
                                    FileInfo fileInfo = new FileInfo(path);
                                    if (myPen.ar_iW[j] != fileInfo.Length)
                                        startPos = myPen.ar_iW[j];
                                    else
                                        startPos = 0L;
                                    startDir = j;
                                    break;
                                }
                            }
                        }
                        // Without an end time, or one past the pen's last time, the end is the
                        // newest data of the last directory with data.
                        if (DT_finish == DateTime.MinValue || DT_finish >= myPen.EndTime)
                        {
                            for (int k = myPen.ar_iW.Length - 1; k >= 0; k--)
                            {
                                if (myPen.ar_iW[k] == -1L)
                                    continue;
                                string path = myPen.arD[k] + "\\" + myPen.Name + fileextPen;
                                if (File.Exists(path))
                                {
                                    FileInfo fileInfo = new FileInfo(path);
                                    if (myPen.ar_iW[k] != fileInfo.Length)
                                        endPos = myPen.ar_iW[k];
                                    else
                                        endPos = 0L;
                                    endDir = k;
                                    break;
                                }
                            }
                        }
                        else
                        {
                            // Otherwise the end is the last record at or before DT_finish, found
                            // with GetIndex type -1 in the first directory whose range contains
                            // DT_finish.
                            int i;
                            for (i = 0; i < myPen.arD.Length; i++)
                            {
                                if (DT_finish >= myPen.arDT1[i] && DT_finish <= myPen.arDT2[i])
                                {
                                    string path = myPen.arD[i] + "\\" + myPen.Name + fileextPen;
                                    if (File.Exists(path))
                                    {
                                        readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                                        if (GetIndex(readStream, DT_finish, -1, myPen.ar_iW[i], L_pen, out endPos))
                                        {
                                            readStream.Close();
                                            // endPos is moved past that record, so it marks the
                                            // first byte not to scan.
                                            endPos += L_pen;
                                            endDir = i;
                                            break;
                                        }
                                        readStream?.Close();
                                    }
                                }
                            }
                            // A DT_finish that no directory range contains ends the search with
                            // progress at 100.
                            if (i >= myPen.arD.Length)
                            {
                                myPen.ParentDevice.CopyValue = 100;
                                return false;
                            }
                        }
                        // When the bounds cover all the pen's data, the size is every record the
                        // pen has, PointCount × 15 bytes.
                        if ((DT_start == DateTime.MinValue || DT_start >= myPen.StartTime) && (DT_finish == DateTime.MinValue || DT_finish <= myPen.EndTime))
                            SearchSize = myPen.PointCount * L_pen;
                        else if (startDir == endDir)
                            if (startPos <= endPos)
                                SearchSize = endPos - startPos;
                            else
                            {
                                // Start and end in one file, with the end before the start in file
                                // order: the scan wraps at the file end. Example: length 300,
                                // startPos 240 and endPos 60 give 300 - 240 + 60 = 120.
                                string path = myPen.arD[startDir] + "\\" + myPen.Name + fileextPen;
                                if (File.Exists(path))
                                {
                                    FileInfo fileInfo = new FileInfo(path);
                                    SearchSize = fileInfo.Length - startPos + endPos;
                                }
                            }
                        else
                        {
                            // Across directories the size is the start file from startPos to its
                            // boundary, whole files in between and the end file from its boundary
                            // to endPos. startPos and endPos serve only this estimate; the scan
                            // itself stops by time.
                            SearchSize = 0L;
                            for (int k = (int)startDir; k <= endDir; k++)
                            {
                                if (k == startDir)
                                    if (startPos < myPen.ar_iW[k])
                                        SearchSize += myPen.ar_iW[k] - startPos;
                                    else
                                    {
                                        string path = myPen.arD[k] + "\\" + myPen.Name + fileextPen;
                                        if (File.Exists(path))
                                        {
                                            FileInfo fileInfo = new FileInfo(path);
                                            SearchSize += fileInfo.Length - startPos + myPen.ar_iW[k];
                                        }
                                    }
                                // In the end directory the part from its boundary up to endPos
                                // counts, wrapping through the file end when endPos is not past
                                // the boundary.
                                if (k == endDir)
                                    if (endPos > myPen.ar_iW[k])
                                        SearchSize += endPos - myPen.ar_iW[k];
                                    else
                                    {
                                        string path = myPen.arD[k] + "\\" + myPen.Name + fileextPen;
                                        if (File.Exists(path))
                                        {
                                            FileInfo fileInfo = new FileInfo(path);
                                            SearchSize += fileInfo.Length - myPen.ar_iW[k] + endPos;
                                        }
                                    }
                                if (k != startDir && k != endDir)
                                {
                                    string path = myPen.arD[k] + "\\" + myPen.Name + fileextPen;
                                    if (File.Exists(path))
                                    {
                                        FileInfo fileInfo = new FileInfo(path);
                                        SearchSize += fileInfo.Length;
                                    }
                                }
                            }
                        }
                        // iDS and iS carry the scan position between calls, which is what Next
                        // true resumes from.
                        myPen.iDS = startDir;
                        myPen.iS = startPos;
                    }
                    // An unset upper value means no upper limit.
                    if (Value_finish == double.MinValue)
                        Value_finish = double.MaxValue;
                    bool found = false;
                    if (BreakFlag)
                        return BreakFlag;
                    byte[] rec = new byte[L_pen];
                    while (!found)
                    {
                        // Each outer pass opens the current directory's file and reads from iS
                        // until a match, the boundary or the end time.
                        string path = myPen.arD[myPen.iDS] + "\\" + myPen.Name + fileextPen;
                        if (File.Exists(path))
                        {
                            readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                            readStream.Seek(myPen.iS, SeekOrigin.Begin);
                            while (!found)
                            {
                                if (BreakFlag)
                                {
                                    readStream.Close();
                                    return BreakFlag;
                                }
                                // Each record is read whole; a short read at the stream end leaves
                                // old bytes in rec.
                                readStream.Read(rec, 0, rec.Length);
                                // Time bytes as in GetBlock; an invalid date throws and the search
                                // returns false.
                                DateTime value_DT = new DateTime(2000 + rec[0], rec[1], rec[2], rec[3], rec[4], rec[5]);
                                // The first record past DT_finish ends the search with progress at
                                // 100 and no match.
                                if (DT_finish != DateTime.MinValue && value_DT > DT_finish)
                                {
                                    readStream.Close();
                                    myPen.ParentDevice.CopyValue = 100;
                                    return false;
                                }
                                double value;
                                unsafe
                                {
                                    fixed (byte* ptr = &rec[6])
                                        value = *(float*)ptr;
                                }
                                // A value in range is then checked against its code, byte 14.
                                if (value >= Value_start && value <= Value_finish)
                                {
                                    byte code = rec[14];
                                    // Err 0 accepts only code 0; Err 1 accepts any nonzero code
                                    // except 190 and 191.
                                    if ((code == Err && Err == 0) || (code > 0 && Err == 1 && code != 190 && code != 191))
                                    {
                                        PD.DT = value_DT;
                                        PD.Value = value;
                                        PD.Error = code;
                                        found = true;
                                    }
                                }
                                // Progress in percent, using integer arithmetic before rounding.
                                // Example: SearchSize 1500 and 40 records give 100 × 40 × 15 /
                                // 1500 = 40.
                                SearchCount++;
                                if (SearchSize != 0L)
                                    myPen.ParentDevice.CopyValue = (byte)Math.Round((double)(100L * SearchCount * L_pen / SearchSize));
                                // iS moves past the record just read, including a match, so a call
                                // with Next true resumes after it.
                                myPen.iS += L_pen;
                                // In a file whose boundary is not at its end, reading continues at
                                // offset 0 after the last record.
                                if (myPen.ar_iW[myPen.iDS] != readStream.Length && myPen.iS == readStream.Length)
                                    myPen.iS = 0L;
                                // Reaching the boundary ends this file; in a file without wrap the
                                // boundary is the file length.
                                if (myPen.iS == myPen.ar_iW[myPen.iDS])
                                    break;
                            }
                            readStream.Close();
                            if (!found)
                            {
                                // The next directory starts at its oldest record, as chosen for a
                                // new search.
                                if (myPen.iDS + 1 < myPen.arD.Length)
                                {
                                    myPen.iDS++;
                                    if (File.Exists(myPen.arD[myPen.iDS] + "\\" + myPen.Name + fileextPen))
                                    {
                                        FileInfo fileInfo = new FileInfo(myPen.arD[myPen.iDS] + "\\" + myPen.Name + fileextPen);
                                        if (fileInfo.Length != myPen.ar_iW[myPen.iDS])
                                            myPen.iS = myPen.ar_iW[myPen.iDS];
                                        else
                                            myPen.iS = 0L;
                                    }
                                    else
                                        continue;
                                }
                                else
                                    break;
                            }
                        }
                        else
                            break;
                    }
                    // When the scan runs out of files without a match, progress is set to 100.
                    if (!found)
                        myPen.ParentDevice.CopyValue = 100;
                    return found;
                }
                catch (Exception)
                {
                    // An exception closes the current stream and returns false; iDS and iS keep
                    // their last values.
                    if (readStream != null)
                        readStream.Close();
                    return false;
                }
            }
        }

		/// <summary>
		/// Определение размера архива в файловой системе /байт/
		/// </summary>
		/// <param name="Size">Найденный размер</param>
		/// <returns></returns>
        public bool GetSize(out long Size)
        {
            // Sums the sizes of the files in the DB folder and in its direct subdirectories; files
            // deeper down are not counted. A missing folder gives true with size 0, and an access
            // error gives false.
            lock (this)
            {
                string path = Name;
                Size = 0L;
                try
                {
                    // Name is the DB folder set by AddArhive.
                    DirectoryInfo directoryInfo = new DirectoryInfo(path);
                    if (!directoryInfo.Exists)
                        return true;
                    FileInfo[] files = directoryInfo.GetFiles();
                    for (int i = 0; i < files.Length; i++)
                        Size += files[i].Length;
                    // Only one level of subdirectories is walked, which covers the dated
                    // directories but not the per-pen subfolders inside them.
                    foreach (DirectoryInfo subDir in directoryInfo.GetDirectories())
                    {
                        files = subDir.GetFiles();
                        for (int i = 0; i < files.Length; i++)
                            Size += files[i].Length;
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
		/// Определение размера данных в файловой системе /байт/
		/// </summary>
		/// <param name="Size">Найденный размер</param>
		/// <returns></returns>
        public bool GetSize(string sName, bool Old, out long Size)
        {
            // Sums the sizes of the files in the folder sName and its direct subdirectories, with
            // the same rules as the other GetSize overload.
            lock (this)
            {
                string path;
                if (Old)
                    path = sName;
                else
                    path = sName;
                Size = 0L;
                try
                {
                    // A folder that does not exist gives true with size 0.
                    DirectoryInfo directoryInfo = new DirectoryInfo(path);
                    if (!directoryInfo.Exists)
                        return true;
                    FileInfo[] files = directoryInfo.GetFiles();
                    for (int i = 0; i < files.Length; i++)
                        Size += files[i].Length;
                    // Only one level below sName is included.
                    foreach (DirectoryInfo subDir in directoryInfo.GetDirectories())
                    {
                        files = subDir.GetFiles();
                        for (int i = 0; i < files.Length; i++)
                            Size += files[i].Length;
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
		/// Определение начального и конечного значения временной метки в базе архива
		/// </summary>
		/// <param name="myPen">Параметр, в котором будет производиться поиск</param>
		/// <param name="StartT">Начальное значение временной метки</param>
		/// <param name="EndT">Конечное значение временной метки</param>
		/// <returns></returns>
        public bool GetPenDataTime(Pen_Class myPen, out DateTime StartT, out DateTime EndT)
        {
            // Finds the pen's first and last times by positioning and reading one record each way.
            // Results of SetIndex and GetBlock are not checked, so a failure leaves MinValue in
            // the output, and the method returns true in every case.
            ArrayList arPD = new ArrayList();
            StartT = DateTime.MinValue;
            EndT = DateTime.MinValue;
            // With DateTime.MinValue and type 1 the earliest directory is chosen. There, when at
            // least two records lie before the boundary, iR becomes the boundary itself in a
            // wrapped file and offset 0 otherwise, which is the oldest record either way.
            if (!SetIndex(myPen, DateTime.MinValue, 1))
            {

            }
            // One record read forward from that position gives the start time.
            if (!GetBlock(myPen, 1L, out arPD))
            {

            }
            if (arPD.Count > 0)
                StartT = ((DB.PenData)arPD[0]).DT;
            arPD.Clear();
            // With DateTime.MaxValue and type -1 the latest directory is chosen. When at least two
            // records lie before the boundary, iR becomes the record just before it, the newest
            // one.
            if (!SetIndex(myPen, DateTime.MaxValue, -1))
            {

            }
            // A forward read of one record at that position gives the end time.
            if (!GetBlock(myPen, 1L, out arPD))
            {

            }
            if (arPD.Count > 0)
                EndT = ((DB.PenData)arPD[0]).DT;
            return true;
        }

		/// <summary>
		/// Начитка информации об параметре
		/// </summary>
		/// <param name="myPen">Параметр с именем файла</param>
        public bool SetInfo(Pen_Class myPen)
        {
            // Builds a pen's per-directory data from every directory in arD. For each directory it
            // stores the file boundary from GetIndex, the first and last times, and the total
            // record count and overall time range. It then orders directories with data by first
            // time, reads the pen's text and its settings' and trends' parameters, and fills ar_iW
            // for each setting and trend with the same directory indexes.
            lock (this)
            {
                DateTime startTime = DateTime.MinValue;
                DateTime endTime = DateTime.MinValue;
                long pointCount = 0L;
                FileStream readStream = null;
                try
                {
                    // The DB folder must still exist, and arD must come from AddArhive.
                    if (!Directory.Exists(Name))
                        return false;
                    if (arD.Length == 0)
                        return false;
                    long count = 0L;
                    DateTime lastDT = DateTime.MinValue;
                    // Scratch arrays indexed like arD; -1 in dir_iW marks a directory whose pen
                    // file is missing, too short or unreadable.
                    long[] dir_iW = new long[arD.Length];
                    DateTime[] dirDT1 = new DateTime[arD.Length];
                    DateTime[] dirDT2 = new DateTime[arD.Length];
                    DateTime firstDT = DateTime.MinValue;
                    int dirCount = 0;
                    for (int i = 0; i < arD.Length; i++)
                    {
                        dir_iW[i] = -1L;
                        dirDT1[i] = DateTime.MinValue;
                        dirDT2[i] = DateTime.MinValue;
                        string path = arD[i] + "\\" + myPen.Name + fileextPen;
                        if (File.Exists(path))
                        {
                            readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                            // A file needs at least one whole record, and its boundary must be
                            // found, before it counts.
                            if (readStream != null && readStream.Length >= L_pen && GetIndex(readStream, L_pen, out long Index))
                            {
                                // iW is overwritten for each directory, so after the loop it holds
                                // the boundary of the last directory with a readable file.
                                myPen.iW = Index;
                                if (BreakFlag)
                                    return BreakFlag;
                                long firstPos;
                                long lastPos;
                                // A boundary at the file length means the file never wrapped: the
                                // oldest record is at 0 and the newest at the last record.
                                // Otherwise the oldest record is at the boundary and the newest
                                // just before it.
                                if (myPen.iW == readStream.Length || myPen.iW == readStream.Length)
                                {
                                    firstPos = 0L;
                                    lastPos = readStream.Length - L_pen;
                                }
                                else
                                {
                                    firstPos = myPen.iW;
                                    lastPos = myPen.iW - L_pen;
                                }
                                bool ok = GetDT(readStream, firstPos, out firstDT);
                                if (ok)
                                    ok = GetDT(readStream, lastPos, out lastDT);
                                // Every whole record in the file counts, wrapped or not. Example:
                                // a 300-byte file gives 20.
                                if (ok)
                                    count = readStream.Length / L_pen;
                                if (ok)
                                {
                                    // StartTime and EndTime become the earliest first time and the
                                    // latest last time over all directories.
                                    if (startTime == DateTime.MinValue || startTime > firstDT)
                                        startTime = firstDT;
                                    if (endTime == DateTime.MinValue || endTime < lastDT)
                                        endTime = lastDT;
                                    pointCount += count;
                                    dir_iW[i] = Index;
                                    dirDT1[i] = firstDT;
                                    dirDT2[i] = lastDT;
                                    dirCount++;
                                }
                            }
                            readStream?.Close();
                        }
                    }
                    // Worked example of the ordering below: first times 5, none and 2 in three
                    // directories put 5 and 2 in pending and 5, MinValue and 2 in allDT1, so order
                    // becomes 2 then 0 and the empty directory is dropped.
                    ArrayList pending = new ArrayList();
                    ArrayList allDT1 = new ArrayList();
                    ArrayList order = new ArrayList();
                    for (int i = 0; i < arD.Length; i++)
                    {
                        if (dir_iW[i] != -1L)
                            pending.Add(dirDT1[i]);
                        allDT1.Add(dirDT1[i]);
                    }
                    count = 0L;
                    // Directories that have data are ordered by their first timestamp, through
                    // repeated minimum selection. order collects their original indexes, and
                    // directories without data are left out.
                    while (pending.Count > 0)
                    {
                        DateTime earliest = DateTime.MaxValue;
                        for (int j = 0; j < pending.Count; j++)
                            if ((DateTime)pending[j] < earliest)
                                earliest = (DateTime)pending[j];
                        order.Add(allDT1.IndexOf(earliest));
                        count += 1L;
                        pending.Remove(earliest);
                    }
                    pending.Clear();
                    pending.TrimToSize();
                    allDT1.Clear();
                    allDT1.TrimToSize();
                    // The pen's four arrays are rebuilt with one entry per directory with data,
                    // all in the same order, which every SetIndex, GetBlock and Search call relies
                    // on.
                    myPen.arD = new string[order.Count];
                    myPen.arDT1 = new DateTime[order.Count];
                    myPen.arDT2 = new DateTime[order.Count];
                    myPen.ar_iW = new long[order.Count];
                    for (int i = 0; i < order.Count; i++)
                    {
                        myPen.arD[i] = arD[(int)order[i]];
                        myPen.arDT1[i] = dirDT1[(int)order[i]];
                        myPen.arDT2[i] = dirDT2[(int)order[i]];
                        myPen.ar_iW[i] = dir_iW[(int)order[i]];
                    }
                    myPen.StartTime = startTime;
                    myPen.EndTime = endTime;
                    myPen.PointCount = pointCount;
                    // The pen's text is taken from the latest directory whose pen.txt has an entry
                    // for it.
                    for (int j = myPen.arD.Length - 1; j >= 0; j--)
                    {
                        if (File.Exists(myPen.arD[j] + "\\" + filenamePen))
                        {
                            readStream = new FileStream(myPen.arD[j] + "\\" + filenamePen, FileMode.Open, FileAccess.Read);
                            if (ReadSets(readStream, myPen.Name, out string strRazm))
                            {
                                myPen.StrRazm = strRazm;
                                readStream.Close();
                                break;
                            }
                            readStream?.Close();
                        }
                    }
                    // Each setting's ar_iW is sized to the pen's ordered directory list before it
                    // is filled below; its parameters come from the latest ust.txt with a matching
                    // block.
                    for (int k = 0; k < myPen.Ust.Count; k++)
                    {
                        ((Ust_Class)myPen.Ust[k]).ar_iW = new long[myPen.arD.Length];
                        for (int ii = myPen.arD.Length - 1; ii >= 0; ii--)
                        {
                            string path = myPen.arD[ii] + "\\" + filenameUst;
                            if (File.Exists(path))
                            {
                                readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                                if (ReadSets(readStream, ((Ust_Class)myPen.Ust[k]).Name, ((Ust_Class)myPen.Ust[k]).ParentPen.Name, out float Value, out float Gister, out byte Type, out byte Major, out int TimeOut))
                                {
                                    ((Ust_Class)myPen.Ust[k]).Value = Value;
                                    ((Ust_Class)myPen.Ust[k]).Gister = Gister;
                                    ((Ust_Class)myPen.Ust[k]).Type = Type;
                                    ((Ust_Class)myPen.Ust[k]).Major = Major;
                                    ((Ust_Class)myPen.Ust[k]).TimeOut = TimeOut;
                                    readStream.Close();
                                    break;
                                }
                                readStream?.Close();
                            }
                        }
                    }
                    // Trend parameters come from the latest trend.txt with a matching block, in
                    // the same way.
                    for (int l = 0; l < myPen.Trend.Count; l++)
                    {
                        ((Trend_Class)myPen.Trend[l]).ar_iW = new long[myPen.arD.Length];
                        for (int ii = myPen.arD.Length - 1; ii >= 0; ii--)
                        {
                            string path = myPen.arD[ii] + "\\" + filenameTrend;
                            if (File.Exists(path))
                            {
                                readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                                if (ReadSets(readStream, ((Trend_Class)myPen.Trend[l]).Name, ((Trend_Class)myPen.Trend[l]).ParentPen.Name, out float Value, out byte Type, out int TimeTrend))
                                {
                                    ((Trend_Class)myPen.Trend[l]).Value = Value;
                                    ((Trend_Class)myPen.Trend[l]).Type = Type;
                                    ((Trend_Class)myPen.Trend[l]).TimeTrend = TimeTrend;
                                    readStream.Close();
                                    break;
                                }
                                readStream?.Close();
                            }
                        }
                    }
                    // Per directory, each setting's and trend's boundary is stored at the pen's
                    // directory index, or -1 when the file is missing, shorter than one record or
                    // unreadable.
                    for (int m = 0; m < myPen.arD.Length; m++)
                    {
                        for (int ii = 0; ii < myPen.Ust.Count; ii++)
                        {
                            ((Ust_Class)myPen.Ust[ii]).ar_iW[m] = -1L;
                            string path = myPen.arD[m] + "\\" + myPen.Name + "\\" + ((Ust_Class)myPen.Ust[ii]).Name + fileextUst;
                            if (File.Exists(path))
                            {
                                readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                                if (readStream != null && readStream.Length >= L_set && GetIndex(readStream, L_set, out long Index))
                                    ((Ust_Class)myPen.Ust[ii]).ar_iW[m] = Index;
                                readStream?.Close();
                            }
                        }
                        for (int ii = 0; ii < myPen.Trend.Count; ii++)
                        {
                            ((Trend_Class)myPen.Trend[ii]).ar_iW[m] = -1L;
                            string path = myPen.arD[m] + "\\" + myPen.Name + "\\" + ((Trend_Class)myPen.Trend[ii]).Name + fileextTrend;
                            if (File.Exists(path))
                            {
                                readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                                if (readStream != null && readStream.Length >= L_set && GetIndex(readStream, L_set, out long Index))
                                    ((Trend_Class)myPen.Trend[ii]).ar_iW[m] = Index;
                                readStream?.Close();
                            }
                        }
                    }
                    // True once all lists are rebuilt; a failed ReadSets only leaves that item's
                    // parameters unchanged.
                    return true;
                }
                catch (Exception)
                {
                    if (readStream != null)
                        readStream.Close();
                    return false;
                }
            }
        }

		/// <summary>
		/// Начитка информации об параметре
		/// </summary>
		/// <param name="myEvent">Событие с именем файла</param>
        public bool SetInfo(Event_Class myEvent)
        {
            // Builds an event's directory list from its .evt files in every arD directory:
            // boundary, first and last time, then orders directories with data by first time, as
            // the pen overload does. No settings file is read, and the event's arD, arDT1, arDT2
            // and ar_iW are replaced.
            lock (this)
            {
                DateTime startTime = DateTime.MinValue;
                DateTime endTime = DateTime.MinValue;
                long pointCount = 0L;
                FileStream readStream = null;
                try
                {
                    if (!Directory.Exists(Name))
                        return false;
                    if (arD.Length == 0)
                        return false;
                    long count = 0L;
                    DateTime lastDT = DateTime.MinValue;
                    long[] dir_iW = new long[arD.Length];
                    DateTime[] dirDT1 = new DateTime[arD.Length];
                    DateTime[] dirDT2 = new DateTime[arD.Length];
                    DateTime firstDT = DateTime.MinValue;
                    int dirCount = 0;
                    for (int i = 0; i < arD.Length; i++)
                    {
                        dir_iW[i] = -1L;
                        dirDT1[i] = DateTime.MinValue;
                        dirDT2[i] = DateTime.MinValue;
                        // Event files sit directly in each dated directory.
                        string path = arD[i] + "\\" + myEvent.Name + fileextEvent;
                        if (File.Exists(path))
                        {
                            readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                            // A file needs at least one whole 7-byte record and a boundary from
                            // GetIndex.
                            if (readStream != null && readStream.Length >= L_set && GetIndex(readStream, L_set, out long Index))
                            {
                                myEvent.iW = Index;
                                if (BreakFlag)
                                    return BreakFlag;
                                long firstPos;
                                long lastPos;
                                if (myEvent.iW == readStream.Length || myEvent.iW == readStream.Length)
                                {
                                    firstPos = 0L;
                                    lastPos = readStream.Length - L_set;
                                }
                                else
                                {
                                    firstPos = myEvent.iW;
                                    lastPos = myEvent.iW - L_set;
                                }
                                bool ok = GetDT(readStream, firstPos, out firstDT);
                                if (ok)
                                    ok = GetDT(readStream, lastPos, out lastDT);
                                if (ok)
                                    count = readStream.Length / L_set;
                                if (ok)
                                {
                                    if (startTime == DateTime.MinValue || startTime > firstDT)
                                        startTime = firstDT;
                                    if (endTime == DateTime.MinValue || endTime < lastDT)
                                        endTime = lastDT;
                                    pointCount += count;
                                    dir_iW[i] = Index;
                                    dirDT1[i] = firstDT;
                                    dirDT2[i] = lastDT;
                                    dirCount++;
                                }
                            }
                            readStream?.Close();
                        }
                    }
                    // Ordering by first time, dropping directories without data, as in the pen
                    // overload.
                    ArrayList pending = new ArrayList();
                    ArrayList allDT1 = new ArrayList();
                    ArrayList order = new ArrayList();
                    for (int i = 0; i < arD.Length; i++)
                    {
                        if (dir_iW[i] != -1L)
                            pending.Add(dirDT1[i]);
                        allDT1.Add(dirDT1[i]);
                    }
                    count = 0L;
                    while (pending.Count > 0)
                    {
                        DateTime earliest = DateTime.MaxValue;
                        for (int j = 0; j < pending.Count; j++)
                            if ((DateTime)pending[j] < earliest)
                                earliest = (DateTime)pending[j];
                        order.Add(allDT1.IndexOf(earliest));
                        count += 1L;
                        pending.Remove(earliest);
                    }
                    pending.Clear();
                    pending.TrimToSize();
                    allDT1.Clear();
                    allDT1.TrimToSize();
                    // The event's arrays are rebuilt in the sorted order that SetIndex and
                    // GetBlock index into.
                    myEvent.arD = new string[order.Count];
                    myEvent.arDT1 = new DateTime[order.Count];
                    myEvent.arDT2 = new DateTime[order.Count];
                    myEvent.ar_iW = new long[order.Count];
                    for (int i = 0; i < order.Count; i++)
                    {
                        myEvent.arD[i] = arD[(int)order[i]];
                        myEvent.arDT1[i] = dirDT1[(int)order[i]];
                        myEvent.arDT2[i] = dirDT2[(int)order[i]];
                        myEvent.ar_iW[i] = dir_iW[(int)order[i]];
                    }
                    return true;
                }
                catch (Exception)
                {
                    if (readStream != null)
                        readStream.Close();
                    return false;
                }
            }
        }

		/// <summary>
		/// Начитка информации об параметре
		/// </summary>
		/// <param name="myRele">Событие с именем файла</param>
        public bool SetInfo(Relay_Class myRele)
        {
            // Builds a relay's directory list from its .rel files, with the same steps as the
            // event overload.
            lock (this)
            {
                DateTime startTime = DateTime.MinValue;
                DateTime endTime = DateTime.MinValue;
                long pointCount = 0L;
                FileStream readStream = null;
                try
                {
                    if (!Directory.Exists(Name))
                        return false;
                    if (arD.Length == 0)
                        return false;
                    long count = 0L;
                    DateTime lastDT = DateTime.MinValue;
                    long[] dir_iW = new long[arD.Length];
                    DateTime[] dirDT1 = new DateTime[arD.Length];
                    DateTime[] dirDT2 = new DateTime[arD.Length];
                    DateTime firstDT = DateTime.MinValue;
                    int dirCount = 0;
                    for (int i = 0; i < arD.Length; i++)
                    {
                        dir_iW[i] = -1L;
                        dirDT1[i] = DateTime.MinValue;
                        dirDT2[i] = DateTime.MinValue;
                        // Relay files sit directly in each dated directory.
                        string path = arD[i] + "\\" + myRele.Name + fileextRele;
                        if (File.Exists(path))
                        {
                            readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                            if (readStream != null && readStream.Length >= L_set && GetIndex(readStream, L_set, out long Index))
                            {
                                myRele.iW = Index;
                                if (BreakFlag)
                                    return BreakFlag;
                                long firstPos;
                                long lastPos;
                                if (myRele.iW == readStream.Length || myRele.iW == readStream.Length)
                                {
                                    firstPos = 0L;
                                    lastPos = readStream.Length - L_set;
                                }
                                else
                                {
                                    firstPos = myRele.iW;
                                    lastPos = myRele.iW - L_set;
                                }
                                bool ok = GetDT(readStream, firstPos, out firstDT);
                                if (ok)
                                    ok = GetDT(readStream, lastPos, out lastDT);
                                if (ok)
                                    count = readStream.Length / L_set;
                                if (ok)
                                {
                                    if (startTime == DateTime.MinValue || startTime > firstDT)
                                        startTime = firstDT;
                                    if (endTime == DateTime.MinValue || endTime < lastDT)
                                        endTime = lastDT;
                                    pointCount += count;
                                    dir_iW[i] = Index;
                                    dirDT1[i] = firstDT;
                                    dirDT2[i] = lastDT;
                                    dirCount++;
                                }
                            }
                            readStream?.Close();
                        }
                    }
                    ArrayList pending = new ArrayList();
                    ArrayList allDT1 = new ArrayList();
                    ArrayList order = new ArrayList();
                    for (int i = 0; i < arD.Length; i++)
                    {
                        if (dir_iW[i] != -1L)
                            pending.Add(dirDT1[i]);
                        allDT1.Add(dirDT1[i]);
                    }
                    count = 0L;
                    while (pending.Count > 0)
                    {
                        DateTime earliest = DateTime.MaxValue;
                        for (int j = 0; j < pending.Count; j++)
                            if ((DateTime)pending[j] < earliest)
                                earliest = (DateTime)pending[j];
                        order.Add(allDT1.IndexOf(earliest));
                        count += 1L;
                        pending.Remove(earliest);
                    }
                    pending.Clear();
                    pending.TrimToSize();
                    allDT1.Clear();
                    allDT1.TrimToSize();
                    // The relay's arrays are rebuilt in the sorted order.
                    myRele.arD = new string[order.Count];
                    myRele.arDT1 = new DateTime[order.Count];
                    myRele.arDT2 = new DateTime[order.Count];
                    myRele.ar_iW = new long[order.Count];
                    for (int i = 0; i < order.Count; i++)
                    {
                        myRele.arD[i] = arD[(int)order[i]];
                        myRele.arDT1[i] = dirDT1[(int)order[i]];
                        myRele.arDT2[i] = dirDT2[(int)order[i]];
                        myRele.ar_iW[i] = dir_iW[(int)order[i]];
                    }
                    return true;
                }
                catch (Exception)
                {
                    if (readStream != null)
                        readStream.Close();
                    return false;
                }
            }
        }

		/// <summary>
		/// Получение количества точек в заданном интервале
		/// </summary>
		/// <param name="myPen">Параметр с именем файла</param>
		/// <param name="DTmin">Начало интервала</param>
		/// <param name="DTmax">Конец интервала</param>
		/// <returns></returns>
        public uint GetPointCount(Pen_Class myPen, DateTime DTmin, DateTime DTmax)
        {
            // Counts pen records with times in [DTmin, DTmax], directory by directory. A whole
            // directory inside the range counts every record of its file, and a partly covered
            // directory uses GetIndex to find where the range starts or ends within the file. The
            // count is 0 for an inverted range or on an exception.
            lock (this)
            {
                if (DTmax < DTmin)
                    return 0u;
                FileStream readStream = null;
                uint count = 0u;
                try
                {
                    // Each directory falls into at most one of the four cases below; directories
                    // entirely outside the range add nothing.
                    for (int i = 0; i < myPen.ar_iW.Length; i++)
                    {
                        // Fully inside: every whole record counts. The division is on long values,
                        // so Math.Floor gets a whole number already.
                        if (myPen.arDT1[i] >= DTmin && myPen.arDT2[i] <= DTmax)
                        {
                            string path = myPen.arD[i] + "\\" + myPen.Name + fileextPen;
                            if (File.Exists(path))
                                count += (uint)Math.Floor((double)(new FileInfo(path).Length / L_pen));
                        }
                        // Starts inside, ends after DTmax: count from the oldest record up to the
                        // last record at or before DTmax. Example: length 300 and boundary 60 with
                        // Index 120 give (120 - 60 + 15) / 15 = 5; Index 30 gives (300 - 60 + 30 +
                        // 15) / 15 = 19.
                        if (myPen.arDT1[i] >= DTmin && myPen.arDT2[i] > DTmax && myPen.arDT1[i] <= DTmax)
                        {
                            string path = myPen.arD[i] + "\\" + myPen.Name + fileextPen;
                            if (File.Exists(path))
                            {
                                readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                                // In an unwrapped file the boundary equals the length, so Index is
                                // below it and the second branch gives Index / 15 + 1; Index 45
                                // gives 4.
                                if (GetIndex(readStream, DTmax, -1, myPen.ar_iW[i], L_pen, out long Index))
                                    if (myPen.ar_iW[i] != -1)
                                        if (Index >= myPen.ar_iW[i])
                                            count += (uint)Math.Floor((double)((Index - myPen.ar_iW[i] + L_pen) / L_pen));
                                        else
                                            count += (uint)Math.Floor((double)((readStream.Length - myPen.ar_iW[i] + Index + L_pen) / L_pen));
                                    else
                                        count += (uint)Math.Floor((double)((Index + L_pen) / L_pen));
                                readStream.Close();
                            }
                        }
                        // Starts before DTmin, ends inside: count from the first record at or
                        // after DTmin to the newest. Example: length 300, boundary 60 and Index 90
                        // give (300 - 90 + 60) / 15 = 18.
                        if (myPen.arDT1[i] < DTmin && myPen.arDT2[i] <= DTmax && myPen.arDT2[i] >= DTmin)
                        {
                            string path = myPen.arD[i] + "\\" + myPen.Name + fileextPen;
                            if (File.Exists(path))
                            {
                                readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                                // With an unwrapped file the boundary equals the length, so Index
                                // is below it and the count is (length - Index) / 15.
                                if (GetIndex(readStream, DTmin, 1, myPen.ar_iW[i], L_pen, out long Index))
                                    if (myPen.ar_iW[i] != -1)
                                        if (Index >= myPen.ar_iW[i])
                                            count += (uint)Math.Floor((double)((readStream.Length - Index + myPen.ar_iW[i]) / L_pen));
                                        else
                                            count += (uint)Math.Floor((double)((myPen.ar_iW[i] - Index) / L_pen));
                                    else
                                        count += (uint)Math.Floor((double)((readStream.Length - Index) / L_pen));
                                readStream.Close();
                            }
                        }
                        // Spans the whole range: count between the two positions. Example: Index2
                        // 30 and Index 90 give (90 - 30) / 15 = 4.
                        if (myPen.arDT1[i] < DTmin && myPen.arDT2[i] > DTmax)
                        {
                            string path = myPen.arD[i] + "\\" + myPen.Name + fileextPen;
                            if (File.Exists(path))
                            {
                                readStream = new FileStream(path, FileMode.Open, FileAccess.Read);
                                // Both lookups must succeed for anything to be added.
                                if (GetIndex(readStream, DTmin, 1, myPen.ar_iW[i], L_pen, out long Index2) && GetIndex(readStream, DTmax, -1, myPen.ar_iW[i], L_pen, out long Index))
                                    if (myPen.ar_iW[i] != -1)
                                        if (Index >= Index2)
                                            count += (uint)Math.Floor((double)((Index - Index2) / L_pen));
                                        else
                                            count += (uint)Math.Floor((double)((readStream.Length - Index2 + Index) / L_pen));
                                    else
                                        count += (uint)Math.Floor((double)((Index - Index2) / L_pen));
                                readStream.Close();
                            }
                        }
                    }
                    return count;
                }
                catch (Exception)
                {
                    if (readStream != null)
                        readStream.Close();
                    // Any exception returns 0, discarding counts from earlier directories.
                    return 0u;
                }
            }
        }

		/// <summary>
		/// Проверка даты в файле в точке k с датой DT
		/// </summary>
		/// <param name="readStream">Поток проверямого файла</param>
		/// <param name="k">Индекс проверяемой позиции</param>
		/// <param name="DT">Проверяемая дата</param>
		/// <param name="r">Результат проверки</param>
		/// <returns></returns>
        private bool CheckDT(FileStream readStream, long k, DateTime DT, out byte r)
        {
            // Compares the six time bytes at offset k with DT and sets r to 0 when they are equal,
            // 1 when the stored time is later and 2 when it is earlier. Year to minute are
            // compared in order, each only while no earlier field has differed. Example: DT in
            // year 2021 against a stored byte of 20 gives r = 2.
            byte[] stamp;
            lock (this)
            {
                r = 0;
                try
                {
                    // Seeks to the record start and reads its six time bytes.
                    readStream.Seek(k, SeekOrigin.Begin);
                    stamp = new byte[6];
                    readStream.Read(stamp, 0, stamp.Length);
                    // Byte 0 is the year counted from 2000.
                    if (2000 + stamp[0] != DT.Year)
                        r = (byte)(Convert.ToByte(DT.Year > 2000 + stamp[0]) + 1);
                    // Month, day, hour and minute are checked only while r is still 0.
                    if (stamp[1] != DT.Month && r == 0)
                        r = (byte)(Convert.ToByte(DT.Month > stamp[1]) + 1);
                    if (stamp[2] != DT.Day && r == 0)
                        r = (byte)(Convert.ToByte(DT.Day > stamp[2]) + 1);
                    if (stamp[3] != DT.Hour && r == 0)
                        r = (byte)(Convert.ToByte(DT.Hour > stamp[3]) + 1);
                    if (stamp[4] != DT.Minute && r == 0)
                        r = (byte)(Convert.ToByte(DT.Minute > stamp[4]) + 1);
                    if (stamp[5] != DT.Second)
                        r = (byte)(Convert.ToByte(DT.Second > stamp[5]) + 1);
                    // True means the bytes were read and compared; false comes only from an
                    // exception.
                    return true;
                }
                catch (Exception)
                {
                    return false;
                }
            }
        }
		#endregion
	}
}
