/*
 * Defines a serializable record with 17 leading string values, 32 numbered integer slots, and a
 * trailing block of strings, dates, flags and bytes. Each value sits in a private field behind a
 * public property whose getter returns it and whose setter stores it unchanged. No method
 * computes, validates or links values, so the type only carries data between the code that reads
 * and writes these properties. DataContract on the class and DataMember on every property make the
 * properties, not the fields, the serialized shape.
 */
using System;
using eroStandComm;

namespace Database
{
    using System;
    using System.Linq.Expressions;
	using System.Runtime.Serialization;
    
	/// <summary>
	/// DataContractAttribute sets no Name or Namespace here. The contract name therefore comes from
	/// the class name, and its namespace from the CLR namespace Database. Renaming either changes
	/// which serialized data this type matches. The private fields carry no DataMember mark, so
	/// they are never written under their own names.
	/// </summary>
	[DataContractAttribute ]
    public class GtbHqbjRecord
    {
		/// <summary>
		/// String fields start as string.Empty rather than null, so a record built with the
		/// constructor reads empty text until it is set. DataContractSerializer does not run field
		/// initializers during deserialization, so a string member missing from the input stays
		/// null instead.
		/// </summary>
		private string	_yhid	= string.Empty;
		private string	_sjid	= string.Empty;
		private string	_dqid	= string.Empty;
		private string	_dqid_sj	= string.Empty;
		private string	_xzdqid	= string.Empty;
		private string	_dqmc	= string.Empty;
		private string	_dqfhjc	= string.Empty;
		private string	_dwid	= string.Empty;
		private string	_nf	= string.Empty;
		private string	_dl	= string.Empty;
		private string	_lx	= string.Empty;
		private string	_jd	= string.Empty;
		private string	_mc	= string.Empty;
		private string	_cxfl	= string.Empty;
		private string	_hklb	= string.Empty;
		private string	_jzfl	= string.Empty;
		private string	_tjdz	= string.Empty;
		/// <summary>
		/// The 32 integer slots start from the shared DefaultValue.DefaultValueForInt constant, not
		/// from the language default of zero. A record deserialized without one of these members
		/// holds zero in that slot, so a constructed record and a deserialized one can differ
		/// unless that constant is zero.
		/// </summary>
		private int	_IntValue1	= DefaultValue.DefaultValueForInt;
		private int	_IntValue2	= DefaultValue.DefaultValueForInt;
		private int	_IntValue3	= DefaultValue.DefaultValueForInt;
		private int	_IntValue4	= DefaultValue.DefaultValueForInt;
		private int	_IntValue5	= DefaultValue.DefaultValueForInt;
		private int	_IntValue6	= DefaultValue.DefaultValueForInt;
		private int	_IntValue7	= DefaultValue.DefaultValueForInt;
		private int	_IntValue8	= DefaultValue.DefaultValueForInt;
		private int	_IntValue9	= DefaultValue.DefaultValueForInt;
		private int	_IntValue10	= DefaultValue.DefaultValueForInt;
		private int	_IntValue11	= DefaultValue.DefaultValueForInt;
		private int	_IntValue12	= DefaultValue.DefaultValueForInt;
		private int	_IntValue13	= DefaultValue.DefaultValueForInt;
		private int	_IntValue14	= DefaultValue.DefaultValueForInt;
		private int	_IntValue15	= DefaultValue.DefaultValueForInt;
		private int	_IntValue16	= DefaultValue.DefaultValueForInt;
		private int	_IntValue17	= DefaultValue.DefaultValueForInt;
		private int	_IntValue18	= DefaultValue.DefaultValueForInt;
		private int	_IntValue19	= DefaultValue.DefaultValueForInt;
		private int	_IntValue20	= DefaultValue.DefaultValueForInt;
		private int	_IntValue21	= DefaultValue.DefaultValueForInt;
		private int	_IntValue22	= DefaultValue.DefaultValueForInt;
		private int	_IntValue23	= DefaultValue.DefaultValueForInt;
		private int	_IntValue24	= DefaultValue.DefaultValueForInt;
		private int	_IntValue25	= DefaultValue.DefaultValueForInt;
		private int	_IntValue26	= DefaultValue.DefaultValueForInt;
		private int	_IntValue27	= DefaultValue.DefaultValueForInt;
		private int	_IntValue28	= DefaultValue.DefaultValueForInt;
		private int	_IntValue29	= DefaultValue.DefaultValueForInt;
		private int	_IntValue30	= DefaultValue.DefaultValueForInt;
		private int	_IntValue31	= DefaultValue.DefaultValueForInt;
		private int	_IntValue32	= DefaultValue.DefaultValueForInt;
		/// <summary>
		/// The same initializer rule holds from here on: each field takes string.Empty, false or a
		/// DefaultValue constant at construction, and deserialization skips those initializers.
		/// </summary>
		private string	_tbr	= string.Empty;
		private string	_dwfzw	= string.Empty;
		private string	_tbdw	= string.Empty;
		/// <summary>
		/// DateTime cannot be null, so date fields start at DefaultValue.DefaultValueForNullDate. A
		/// date that was never set reads as that constant after construction, but as
		/// DateTime.MinValue after a deserialization that lacked the member. A check for an unset
		/// date must allow for both.
		/// </summary>
		private DateTime	_bcrq	= DefaultValue.DefaultValueForNullDate;
		private bool	_sd	= false;
		/// <summary>
		/// sjjb and zt are bytes, so they hold 0 to 255, and an int must be cast to assign them. In
		/// an unchecked context a larger value wraps silently: (byte)300 gives 44.
		/// </summary>
		private byte	_sjjb	= DefaultValue.DefaultValueForByte;
		private string	_sjjbmc	= string.Empty;
		private byte	_zt	= DefaultValue.DefaultValueForByte;
		private DateTime	_bbh	= DefaultValue.DefaultValueForNullDate;
		private DateTime	_cjrq	= DefaultValue.DefaultValueForNullDate;
		private string	_cjczyid	= string.Empty;
		private string	_cjczyxm	= string.Empty;
		private DateTime	_gxrq	= DefaultValue.DefaultValueForNullDate;
		private string	_gxczyxm	= string.Empty;
		private DateTime	_scrq	= DefaultValue.DefaultValueForNullDate;
		private string	_scczyid	= string.Empty;
		private string	_scczyxm	= string.Empty;
		private string	_cjjqid	= string.Empty;
		private string	_jqid	= string.Empty;
		private DateTime	_last_modified	= DefaultValue.DefaultValueForNullDate;
		private bool	_tb_ysc	= false;
        /// <summary>
        /// The empty constructor leaves every field at its initializer value, so callers can create
        /// a blank record and fill it through the setters. DataContractSerializer does not call it
        /// when deserializing.
        /// </summary>
        public  GtbHqbjRecord(){
        }
        /// <summary>
        /// No DataMember in this class gives a Name, so each serialized member name is the property
        /// name exactly, case included. Renaming yhid would stop data serialized under the old name
        /// from matching. The setter stores null or any text as given, with no trimming or checks.
        /// </summary>
        [DataMemberAttribute ]
        public  string yhid{
        	get{
        		return _yhid;
        		}
        	set{
        		 _yhid = value;
        		}
        }
        [DataMemberAttribute ]
        public  string sjid{
        	get{
        		return _sjid;
        		}
        	set{
        		 _sjid = value;
        		}
        }
        [DataMemberAttribute ]
        public  string dqid{
        	get{
        		return _dqid;
        		}
        	set{
        		 _dqid = value;
        		}
        }
        /// <summary>
        /// dqid_sj and dqid are separate members with no code linking them, so setting one never
        /// changes the other.
        /// </summary>
        [DataMemberAttribute ]
        public  string dqid_sj{
        	get{
        		return _dqid_sj;
        		}
        	set{
        		 _dqid_sj = value;
        		}
        }
        [DataMemberAttribute ]
        public  string xzdqid{
        	get{
        		return _xzdqid;
        		}
        	set{
        		 _xzdqid = value;
        		}
        }
        [DataMemberAttribute ]
        public  string dqmc{
        	get{
        		return _dqmc;
        		}
        	set{
        		 _dqmc = value;
        		}
        }
        [DataMemberAttribute ]
        public  string dqfhjc{
        	get{
        		return _dqfhjc;
        		}
        	set{
        		 _dqfhjc = value;
        		}
        }
        /// <summary>
        /// dwid also appears in the other record types in this namespace. Those are separate
        /// classes with no shared base, so nothing keeps the values in step.
        /// </summary>
        [DataMemberAttribute ]
        public  string dwid{
        	get{
        		return _dwid;
        		}
        	set{
        		 _dwid = value;
        		}
        }
        [DataMemberAttribute ]
        public  string nf{
        	get{
        		return _nf;
        		}
        	set{
        		 _nf = value;
        		}
        }
        [DataMemberAttribute ]
        public  string dl{
        	get{
        		return _dl;
        		}
        	set{
        		 _dl = value;
        		}
        }
        [DataMemberAttribute ]
        public  string lx{
        	get{
        		return _lx;
        		}
        	set{
        		 _lx = value;
        		}
        }
        [DataMemberAttribute ]
        public  string jd{
        	get{
        		return _jd;
        		}
        	set{
        		 _jd = value;
        		}
        }
        [DataMemberAttribute ]
        public  string mc{
        	get{
        		return _mc;
        		}
        	set{
        		 _mc = value;
        		}
        }
        [DataMemberAttribute ]
        public  string cxfl{
        	get{
        		return _cxfl;
        		}
        	set{
        		 _cxfl = value;
        		}
        }
        [DataMemberAttribute ]
        public  string hklb{
        	get{
        		return _hklb;
        		}
        	set{
        		 _hklb = value;
        		}
        }
        [DataMemberAttribute ]
        public  string jzfl{
        	get{
        		return _jzfl;
        		}
        	set{
        		 _jzfl = value;
        		}
        }
        [DataMemberAttribute ]
        public  string tjdz{
        	get{
        		return _tjdz;
        		}
        	set{
        		 _tjdz = value;
        		}
        }
        /// <summary>
        /// Members with no Order setting are written by DataContractSerializer in ordinal name
        /// order, so IntValue10 through IntValue19 come before IntValue2. Comparing "IntValue10"
        /// with "IntValue2" reaches '1' against '2' at the ninth character. Uppercase letters also
        /// sort before lowercase ones, so every IntValue member is written ahead of bbh.
        /// </summary>
        [DataMemberAttribute ]
        public  int IntValue1{
        	get{
        		return _IntValue1;
        		}
        	set{
        		 _IntValue1 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue2{
        	get{
        		return _IntValue2;
        		}
        	set{
        		 _IntValue2 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue3{
        	get{
        		return _IntValue3;
        		}
        	set{
        		 _IntValue3 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue4{
        	get{
        		return _IntValue4;
        		}
        	set{
        		 _IntValue4 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue5{
        	get{
        		return _IntValue5;
        		}
        	set{
        		 _IntValue5 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue6{
        	get{
        		return _IntValue6;
        		}
        	set{
        		 _IntValue6 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue7{
        	get{
        		return _IntValue7;
        		}
        	set{
        		 _IntValue7 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue8{
        	get{
        		return _IntValue8;
        		}
        	set{
        		 _IntValue8 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue9{
        	get{
        		return _IntValue9;
        		}
        	set{
        		 _IntValue9 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue10{
        	get{
        		return _IntValue10;
        		}
        	set{
        		 _IntValue10 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue11{
        	get{
        		return _IntValue11;
        		}
        	set{
        		 _IntValue11 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue12{
        	get{
        		return _IntValue12;
        		}
        	set{
        		 _IntValue12 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue13{
        	get{
        		return _IntValue13;
        		}
        	set{
        		 _IntValue13 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue14{
        	get{
        		return _IntValue14;
        		}
        	set{
        		 _IntValue14 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue15{
        	get{
        		return _IntValue15;
        		}
        	set{
        		 _IntValue15 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue16{
        	get{
        		return _IntValue16;
        		}
        	set{
        		 _IntValue16 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue17{
        	get{
        		return _IntValue17;
        		}
        	set{
        		 _IntValue17 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue18{
        	get{
        		return _IntValue18;
        		}
        	set{
        		 _IntValue18 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue19{
        	get{
        		return _IntValue19;
        		}
        	set{
        		 _IntValue19 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue20{
        	get{
        		return _IntValue20;
        		}
        	set{
        		 _IntValue20 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue21{
        	get{
        		return _IntValue21;
        		}
        	set{
        		 _IntValue21 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue22{
        	get{
        		return _IntValue22;
        		}
        	set{
        		 _IntValue22 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue23{
        	get{
        		return _IntValue23;
        		}
        	set{
        		 _IntValue23 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue24{
        	get{
        		return _IntValue24;
        		}
        	set{
        		 _IntValue24 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue25{
        	get{
        		return _IntValue25;
        		}
        	set{
        		 _IntValue25 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue26{
        	get{
        		return _IntValue26;
        		}
        	set{
        		 _IntValue26 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue27{
        	get{
        		return _IntValue27;
        		}
        	set{
        		 _IntValue27 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue28{
        	get{
        		return _IntValue28;
        		}
        	set{
        		 _IntValue28 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue29{
        	get{
        		return _IntValue29;
        		}
        	set{
        		 _IntValue29 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue30{
        	get{
        		return _IntValue30;
        		}
        	set{
        		 _IntValue30 = value;
        		}
        }
        [DataMemberAttribute ]
        public  int IntValue31{
        	get{
        		return _IntValue31;
        		}
        	set{
        		 _IntValue31 = value;
        		}
        }
        /// <summary>
        /// IntValue32 is the last numbered slot. There is no indexer or array over the 32 slots, so
        /// each one is read and written through its own property name.
        /// </summary>
        [DataMemberAttribute ]
        public  int IntValue32{
        	get{
        		return _IntValue32;
        		}
        	set{
        		 _IntValue32 = value;
        		}
        }
        /// <summary>
        /// tbr, dwfzw and tbdw have plain pass-through setters like the leading strings, so null
        /// assigned here is kept as null.
        /// </summary>
        [DataMemberAttribute ]
        public  string tbr{
        	get{
        		return _tbr;
        		}
        	set{
        		 _tbr = value;
        		}
        }
        [DataMemberAttribute ]
        public  string dwfzw{
        	get{
        		return _dwfzw;
        		}
        	set{
        		 _dwfzw = value;
        		}
        }
        [DataMemberAttribute ]
        public  string tbdw{
        	get{
        		return _tbdw;
        		}
        	set{
        		 _tbdw = value;
        		}
        }
        /// <summary>
        /// DateTime setters store the value with whatever Kind it carries. Nothing here converts to
        /// local time or UTC, so records can hold dates of mixed Kind.
        /// </summary>
        [DataMemberAttribute ]
        public  DateTime bcrq{
        	get{
        		return _bcrq;
        		}
        	set{
        		 _bcrq = value;
        		}
        }
        /// <summary>
        /// Boolean members start false at construction and stay false when missing from
        /// deserialized input. A false value alone therefore does not show whether sd was ever
        /// assigned.
        /// </summary>
        [DataMemberAttribute ]
        public  bool sd{
        	get{
        		return _sd;
        		}
        	set{
        		 _sd = value;
        		}
        }
        [DataMemberAttribute ]
        public  byte sjjb{
        	get{
        		return _sjjb;
        		}
        	set{
        		 _sjjb = value;
        		}
        }
        /// <summary>
        /// sjjbmc is a string stored apart from the byte sjjb, and no code keeps the two
        /// consistent.
        /// </summary>
        [DataMemberAttribute ]
        public  string sjjbmc{
        	get{
        		return _sjjbmc;
        		}
        	set{
        		 _sjjbmc = value;
        		}
        }
        [DataMemberAttribute ]
        public  byte zt{
        	get{
        		return _zt;
        		}
        	set{
        		 _zt = value;
        		}
        }
        /// <summary>
        /// bbh, cjrq, gxrq and scrq are independent dates. No setter checks that one follows
        /// another, so any order among them is accepted.
        /// </summary>
        [DataMemberAttribute ]
        public  DateTime bbh{
        	get{
        		return _bbh;
        		}
        	set{
        		 _bbh = value;
        		}
        }
        [DataMemberAttribute ]
        public  DateTime cjrq{
        	get{
        		return _cjrq;
        		}
        	set{
        		 _cjrq = value;
        		}
        }
        /// <summary>
        /// cjczyid and cjczyxm, like scczyid and scczyxm further down, are separate strings that
        /// can be set or left empty on their own.
        /// </summary>
        [DataMemberAttribute ]
        public  string cjczyid{
        	get{
        		return _cjczyid;
        		}
        	set{
        		 _cjczyid = value;
        		}
        }
        [DataMemberAttribute ]
        public  string cjczyxm{
        	get{
        		return _cjczyxm;
        		}
        	set{
        		 _cjczyxm = value;
        		}
        }
        [DataMemberAttribute ]
        public  DateTime gxrq{
        	get{
        		return _gxrq;
        		}
        	set{
        		 _gxrq = value;
        		}
        }
        [DataMemberAttribute ]
        public  string gxczyxm{
        	get{
        		return _gxczyxm;
        		}
        	set{
        		 _gxczyxm = value;
        		}
        }
        [DataMemberAttribute ]
        public  DateTime scrq{
        	get{
        		return _scrq;
        		}
        	set{
        		 _scrq = value;
        		}
        }
        [DataMemberAttribute ]
        public  string scczyid{
        	get{
        		return _scczyid;
        		}
        	set{
        		 _scczyid = value;
        		}
        }
        [DataMemberAttribute ]
        public  string scczyxm{
        	get{
        		return _scczyxm;
        		}
        	set{
        		 _scczyxm = value;
        		}
        }
        [DataMemberAttribute ]
        public  string cjjqid{
        	get{
        		return _cjjqid;
        		}
        	set{
        		 _cjjqid = value;
        		}
        }
        [DataMemberAttribute ]
        public  string jqid{
        	get{
        		return _jqid;
        		}
        	set{
        		 _jqid = value;
        		}
        }
        /// <summary>
        /// last_modified is only stored. No setter in this class updates it when another property
        /// changes, so it changes only when a caller assigns it.
        /// </summary>
        [DataMemberAttribute ]
        public  DateTime last_modified{
        	get{
        		return _last_modified;
        		}
        	set{
        		 _last_modified = value;
        		}
        }
        /// <summary>
        /// tb_ysc sorts last in ordinal order, after last_modified, because '_' follows 'a' in the
        /// character table. Comparing "tb_ysc" with "tbdw" reaches '_' against 'd' at the third
        /// character and puts tbdw first.
        /// </summary>
        [DataMemberAttribute ]
        public  bool tb_ysc{
        	get{
        		return _tb_ysc;
        		}
        	set{
        		 _tb_ysc = value;
        		}
        }
    }
}
