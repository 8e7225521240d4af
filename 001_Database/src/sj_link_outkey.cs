/*
 * Defines a small serializable record of eight values: yhid, dyb, dybid, outkey, outkey1, bz, a zt
 * byte and last_modified. Each value is held in a private field behind a pass-through property
 * marked DataMember. The type has no methods, so any lookup or matching on these keys happens in
 * the code that uses it.
 */
using System;
using eroStandComm;

namespace Database
{
    using System;
    using System.Linq.Expressions;
	using System.Runtime.Serialization;
    
	[DataContractAttribute ]
    public class sj_link_outkey
    {
		private string	_yhid	= string.Empty;
		private string	_dyb	= string.Empty;
		private string	_dybid	= string.Empty;
		/// <summary>
		/// outkey and outkey1 hold independent values. Ordinal name ordering writes outkey before
		/// outkey1, because the shorter name is a prefix of the longer.
		/// </summary>
		private string	_outkey	= string.Empty;
		private string	_outkey1	= string.Empty;
		private string	_bz	= string.Empty;
		private byte	_zt	= DefaultValue.DefaultValueForByte;
		private DateTime	_last_modified	= DefaultValue.DefaultValueForNullDate;
        public  sj_link_outkey(){
        }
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
        public  string dyb{
        	get{
        		return _dyb;
        		}
        	set{
        		 _dyb = value;
        		}
        }
        [DataMemberAttribute ]
        public  string dybid{
        	get{
        		return _dybid;
        		}
        	set{
        		 _dybid = value;
        		}
        }
        [DataMemberAttribute ]
        public  string outkey{
        	get{
        		return _outkey;
        		}
        	set{
        		 _outkey = value;
        		}
        }
        [DataMemberAttribute ]
        public  string outkey1{
        	get{
        		return _outkey1;
        		}
        	set{
        		 _outkey1 = value;
        		}
        }
        [DataMemberAttribute ]
        public  string bz{
        	get{
        		return _bz;
        		}
        	set{
        		 _bz = value;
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
        [DataMemberAttribute ]
        public  DateTime last_modified{
        	get{
        		return _last_modified;
        		}
        	set{
        		 _last_modified = value;
        		}
        }
    }
}
