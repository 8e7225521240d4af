/*
 * Holds one rz_io_param row as a data contract. The row has ImportExportType and ioname strings,
 * four dates, a DayCount, an IsDaily flag with a Frequency string, byte star_time and end_time,
 * and status and last_modified. It only stores values; the relations among the dates, the times
 * and the daily flag are not checked here.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
	/// <summary>
	/// table rz_io_param实体
	/// </summary>
	[DataContract()]
	public class rz_io_param{
        private string _importExportType = string.Empty;       
        private string _ioname = string.Empty;       
        /// <summary>
        /// min_date, begin_date, l_end_date and r_end_date all start at the null-date sentinel and
        /// are stored independently, so no ordering among them is enforced.
        /// </summary>
        private DateTime _min_date = eroStandComm.DefaultValue.DefaultValueForNullDate;      
        private DateTime _begin_date = eroStandComm.DefaultValue.DefaultValueForNullDate;      
        private DateTime _l_end_date = eroStandComm.DefaultValue.DefaultValueForNullDate;      
        private DateTime _r_end_date = eroStandComm.DefaultValue.DefaultValueForNullDate;      
        private byte _dayCount = DefaultValue.DefaultValueForByte;       
        private bool _isDaily = false;       
        private string _frequency = string.Empty;       
        /// <summary>
        /// star_time and end_time are bytes holding 0 to 255, and nothing requires star_time to be
        /// below end_time.
        /// </summary>
        private byte _star_time = DefaultValue.DefaultValueForByte;       
        private byte _end_time = DefaultValue.DefaultValueForByte;      
        private byte _statusCode = DefaultValue.DefaultValueForByte;       
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;      
		public rz_io_param()
		{
		}
		#region Model
	
		[DataMember()]
		public string ImportExportType
		{
			set { _importExportType = value; }
			get { return _importExportType; }
		}
		[DataMember()]
		public string ioname
		{
			set { _ioname = value; }
			get { return _ioname; }
		}
        [DataMember()]
		public DateTime min_date
		{
			set { _min_date = value; }
			get { return _min_date; }
		}
		[DataMember()]
		public DateTime begin_date
		{
			set { _begin_date = value; }
			get { return _begin_date; }
		}
		[DataMember()]
		public DateTime l_end_date
		{
			set { _l_end_date = value; }
			get { return _l_end_date; }
		}
		[DataMember()]
		public DateTime r_end_date
		{
			set { _r_end_date = value; }
			get { return _r_end_date; }
		}
		/// <summary>
		/// DayCount is a byte here, while PrintRecordDetail uses an int DayCount. Assigning that
		/// int here needs a cast, which wraps values above 255 when unchecked.
		/// </summary>
		[DataMember()]
		public byte DayCount
		{
			set { _dayCount = value; }
			get { return _dayCount; }
		}
		[DataMember()]
		public bool IsDaily
		{
			// IsDaily and Frequency are separate fields; setting one leaves the other unchanged.
			set { _isDaily = value; }
			get { return _isDaily; }
		}
		[DataMember()]
		public string Frequency
		{
			set { _frequency = value; }
			get { return _frequency; }
		}
		[DataMember()]
		public byte star_time
		{
			set { _star_time = value; }
			get { return _star_time; }
		}
		[DataMember()]
		public byte end_time
		{
			set { _end_time = value; }
			get { return _end_time; }
		}
		[DataMember()]
		public byte StatusCode
		{
			set { _statusCode = value; }
			get { return _statusCode; }
		}
		[DataMember()]
		public DateTime last_modified
		{
			set { _last_modified = value; }
			get { return _last_modified; }
		}
		#endregion Model
	}
}
