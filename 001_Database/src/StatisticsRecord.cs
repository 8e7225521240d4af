/*
 * Holds one statistics row as a data contract: a category, a user id, four byte counters, a
 * last_modified stamp and a set of boolean flags. Every field is exposed through a DataMember
 * property with a plain get and set. The flags run from Flag1 to Flag36 one by one and then from
 * Flag42 to Flag84 in steps of six, 44 flags in all. The constructor clears every flag to false.
 * No property derives from another, so setting one flag never changes the others.
 */
using System;
using System.ComponentModel;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	[DataContractAttribute]
	public class StatisticsRecord
	{
		private string _lb;
		private string _yhid;
		/// <summary>
		/// The four counters are bytes, each limited to 0–255, and an unchecked cast of a larger
		/// count wraps; for example, (byte)256 gives 0.
		/// </summary>
		private byte _jsts_tq;
		private byte _jsts_tc;
		private byte _txts_tq;
		private byte _txts_tc;
		/// <summary>
		/// Flags _y1 to _y36 are contiguous. After _y36 the numbering steps by six (42, 48, 54, 60,
		/// 66, 72, 78, 84), so there is no Flag37 to Flag41 and no number in between. Code that
		/// builds property names from numbers must use exactly this set.
		/// </summary>
		private bool _y1;
		private bool _y2;
		private bool _y3;
		private bool _y4;
		private bool _y5;
		private bool _y6;
		private bool _y7;
		private bool _y8;
		private bool _y9;
		private bool _y10;
		private bool _y11;
		private bool _y12;
		private bool _y13;
		private bool _y14;
		private bool _y15;
		private bool _y16;
		private bool _y17;
		private bool _y18;
		private bool _y19;
		private bool _y20;
		private bool _y21;
		private bool _y22;
		private bool _y23;
		private bool _y24;
		private bool _y25;
		private bool _y26;
		private bool _y27;
		private bool _y28;
		private bool _y29;
		private bool _y30;
		private bool _y31;
		private bool _y32;
		private bool _y33;
		private bool _y34;
		private bool _y35;
		private bool _y36;
        /// <summary>
        /// last_modified is declared between the two flag runs. This has no effect on the
        /// serialized form, because members without an Order are written alphabetically by name.
        /// </summary>
        private DateTime _last_modified;
        private bool _y42;
        private bool _y48;
        private bool _y54;
        private bool _y60;
        private bool _y66;
        private bool _y72;
        private bool _y78;
        private bool _y84;
 

		#region "StatisticsRecord class constructor"

		/// <summary>
		/// The explicit false assignments equal the language default for bool, so a new flag starts
		/// false whether or not it is listed here. Leaving out the DateTime line, by contrast,
		/// would leave it at default(DateTime) instead of DefaultValue.DefaultValueForNullDate.
		/// </summary>
		public StatisticsRecord()
		{
			_lb = string.Empty;
			_yhid = string.Empty;
			_jsts_tq = DefaultValue.DefaultValueForByte;
			_jsts_tc = DefaultValue.DefaultValueForByte;
			_txts_tq = DefaultValue.DefaultValueForByte;
			_txts_tc = DefaultValue.DefaultValueForByte;
			_y1 = false;
			_y2 = false;
			_y3 = false;
			_y4 = false;
			_y5 = false;
			_y6 = false;
			_y7 = false;
			_y8 = false;
			_y9 = false;
			_y10 = false;
			_y11 = false;
			_y12 = false;
			_y13 = false;
			_y14 = false;
			_y15 = false;
			_y16 = false;
			_y17 = false;
			_y18 = false;
			_y19 = false;
			_y20 = false;
			_y21 = false;
			_y22 = false;
			_y23 = false;
			_y24 = false;
			_y25 = false;
			_y26 = false;
			_y27 = false;
			_y28 = false;
			_y29 = false;
			_y30 = false;
			_y31 = false;
			_y32 = false;
			_y33 = false;
			_y34 = false;
			_y35 = false;
			_y36 = false;
            _last_modified = DefaultValue.DefaultValueForNullDate;
            _y42 = false;
            _y48 = false;
            _y54 = false;
            _y60 = false;
            _y66 = false;
            _y72 = false;
            _y78 = false;
            _y84 = false;
		}
		#endregion

		#region "StatisticsRecord public Properties"
		[DataMember]
		public string Category
		{
			get { return _lb; }
			set { _lb = value;}
		}

		[DataMember]
		public string UserId
		{
			get { return _yhid; }
			set { _yhid = value;}
		}

		/// <summary>
		/// SettlementTq, SettlementTc and the two TextSettlement counters are stored independently,
		/// and no code here relates them or checks one against another.
		/// </summary>
		[DataMember]
		public byte SettlementTq
		{
			get { return _jsts_tq; }
			set { _jsts_tq = value;}
		}

		[DataMember]
		public byte SettlementTc
		{
			get { return _jsts_tc; }
			set { _jsts_tc = value;}
		}

		[DataMember]
		public byte TextSettlementTq
		{
			get { return _txts_tq; }
			set { _txts_tq = value;}
		}

		[DataMember]
		public byte TextSettlementTc
		{
			get { return _txts_tc; }
			set { _txts_tc = value;}
		}

		/// <summary>
		/// Because members are ordered alphabetically by name, the serialized form lists Flag1,
		/// then Flag10 to Flag19, then Flag2. It also places Flag42 right after Flag4 and Flag84
		/// after Flag8, so consumers must match flags by name, not by position.
		/// </summary>
		[DataMember]
		public bool Flag1
		{
			get { return _y1; }
			set { _y1 = value;}
		}

		[DataMember]
		public bool Flag2
		{
			get { return _y2; }
			set { _y2 = value;}
		}

		[DataMember]
		public bool Flag3
		{
			get { return _y3; }
			set { _y3 = value;}
		}

		[DataMember]
		public bool Flag4
		{
			get { return _y4; }
			set { _y4 = value;}
		}

		[DataMember]
		public bool Flag5
		{
			get { return _y5; }
			set { _y5 = value;}
		}

		[DataMember]
		public bool Flag6
		{
			get { return _y6; }
			set { _y6 = value;}
		}

		[DataMember]
		public bool Flag7
		{
			get { return _y7; }
			set { _y7 = value;}
		}

		[DataMember]
		public bool Flag8
		{
			get { return _y8; }
			set { _y8 = value;}
		}

		[DataMember]
		public bool Flag9
		{
			get { return _y9; }
			set { _y9 = value;}
		}

		[DataMember]
		public bool Flag10
		{
			get { return _y10; }
			set { _y10 = value;}
		}

		[DataMember]
		public bool Flag11
		{
			get { return _y11; }
			set { _y11 = value;}
		}

		[DataMember]
		public bool Flag12
		{
			get { return _y12; }
			set { _y12 = value;}
		}

		[DataMember]
		public bool Flag13
		{
			get { return _y13; }
			set { _y13 = value;}
		}

		[DataMember]
		public bool Flag14
		{
			get { return _y14; }
			set { _y14 = value;}
		}

		[DataMember]
		public bool Flag15
		{
			get { return _y15; }
			set { _y15 = value;}
		}

		[DataMember]
		public bool Flag16
		{
			get { return _y16; }
			set { _y16 = value;}
		}

		[DataMember]
		public bool Flag17
		{
			get { return _y17; }
			set { _y17 = value;}
		}

		[DataMember]
		public bool Flag18
		{
			get { return _y18; }
			set { _y18 = value;}
		}

		[DataMember]
		public bool Flag19
		{
			get { return _y19; }
			set { _y19 = value;}
		}

		[DataMember]
		public bool Flag20
		{
			get { return _y20; }
			set { _y20 = value;}
		}

		[DataMember]
		public bool Flag21
		{
			get { return _y21; }
			set { _y21 = value;}
		}

		[DataMember]
		public bool Flag22
		{
			get { return _y22; }
			set { _y22 = value;}
		}

		[DataMember]
		public bool Flag23
		{
			get { return _y23; }
			set { _y23 = value;}
		}

		[DataMember]
		public bool Flag24
		{
			get { return _y24; }
			set { _y24 = value;}
		}

		[DataMember]
		public bool Flag25
		{
			get { return _y25; }
			set { _y25 = value;}
		}

		[DataMember]
		public bool Flag26
		{
			get { return _y26; }
			set { _y26 = value;}
		}

		[DataMember]
		public bool Flag27
		{
			get { return _y27; }
			set { _y27 = value;}
		}

		[DataMember]
		public bool Flag28
		{
			get { return _y28; }
			set { _y28 = value;}
		}

		[DataMember]
		public bool Flag29
		{
			get { return _y29; }
			set { _y29 = value;}
		}

		[DataMember]
		public bool Flag30
		{
			get { return _y30; }
			set { _y30 = value;}
		}

		[DataMember]
		public bool Flag31
		{
			get { return _y31; }
			set { _y31 = value;}
		}

		[DataMember]
		public bool Flag32
		{
			get { return _y32; }
			set { _y32 = value;}
		}

		[DataMember]
		public bool Flag33
		{
			get { return _y33; }
			set { _y33 = value;}
		}

		[DataMember]
		public bool Flag34
		{
			get { return _y34; }
			set { _y34 = value;}
		}

		[DataMember]
		public bool Flag35
		{
			get { return _y35; }
			set { _y35 = value;}
		}

		[DataMember]
		public bool Flag36
		{
			get { return _y36; }
			set { _y36 = value;}
		}

		/// <summary>
		/// last_modified is the only lower-case member name, and it is serialized exactly as
		/// written, so renaming it to match the others changes the contract.
		/// </summary>
		[DataMember]
        public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value;}
		}

        /// <summary>
        /// Flag42 onward are separate properties rather than an indexed collection. Adding another
        /// multiple of six therefore needs a new field, a constructor line and a property, each
        /// following this pattern.
        /// </summary>
        [DataMember]
        public bool Flag42
        {
            get { return _y42; }
            set { _y42 = value; }
        }

        [DataMember]
        public bool Flag48
        {
            get { return _y48; }
            set { _y48 = value; }
        }

        [DataMember]
        public bool Flag54
        {
            get { return _y54; }
            set { _y54 = value; }
        }

        [DataMember]
        public bool Flag60
        {
            get { return _y60; }
            set { _y60 = value; }
        }

        [DataMember]
        public bool Flag66
        {
            get { return _y66; }
            set { _y66 = value; }
        }

        [DataMember]
        public bool Flag72
        {
            get { return _y72; }
            set { _y72 = value; }
        }

        [DataMember]
        public bool Flag78
        {
            get { return _y78; }
            set { _y78 = value; }
        }

        [DataMember]
        public bool Flag84
        {
            get { return _y84; }
            set { _y84 = value; }
        }

		#endregion
	}
	
}
