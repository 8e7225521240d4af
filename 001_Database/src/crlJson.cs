/*
 * Carries eleven strings serialized as key, bzsm and a set of rl_ and cl_ prefixed wire names.
 * Every value, including rl_liang and the vehicle members, is text, so nothing is parsed, summed
 * or unit-checked here.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class crlJson
    {
        /// <summary>
        /// Each field starts as an empty string, which a constructed object serializes as "".
        /// Reading through DataContractSerializer or DataContractJsonSerializer bypasses the
        /// initializers, so omitted members are null.
        /// </summary>
        private string _key = String.Empty;
        private string _rl_mc = String.Empty;
        private string _rl_liang = String.Empty;
        private string _rl_dw = String.Empty;
        private string _cl_ny = String.Empty;
        private string _cl_db = String.Empty;
        private string _cl_wy = String.Empty;
        private string _cl_yl_z = String.Empty;
        private string _cl_yl_y = String.Empty;
        private string _cl_qt = String.Empty;
        private string _bzsm = String.Empty;


        #region Public 属性


        /// <summary>
        /// 主键
        /// </summary>
        [DataMember(Name = "key")]
        public string Key
        {
            get
            {
                return _key;
            }
            set
            {
                _key = value;
            }
        }




        [DataMember(Name = "rl_mc")]
        public string FuelName
        {
            get
            {
                return _rl_mc;
            }
            set
            {
                _rl_mc = value;
            }
        }




        /// <summary>
        /// rl_liang has no Name, so its property name is also its wire key. Renaming it alters the
        /// payload, unlike the renamed members around it.
        /// </summary>
        [DataMember]
        public string rl_liang
        {
            get
            {
                return _rl_liang;
            }
            set
            {
                _rl_liang = value;
            }
        }




        /// <summary>
        /// FuelUnit is stored apart from rl_liang, so a quantity and its unit travel as two
        /// independent strings and a caller combining them must read both.
        /// </summary>
        [DataMember(Name = "rl_dw")]
        public string FuelUnit
        {
            get
            {
                return _rl_dw;
            }
            set
            {
                _rl_dw = value;
            }
        }




        [DataMember(Name = "cl_ny")]
        public string VehicleEnergyType
        {
            get
            {
                return _cl_ny;
            }
            set
            {
                _cl_ny = value;
            }
        }




        [DataMember(Name = "cl_db")]
        public string VehicleBattery
        {
            get
            {
                return _cl_db;
            }
            set
            {
                _cl_db = value;
            }
        }




        [DataMember(Name = "cl_wy")]
        public string VehicleOil
        {
            get
            {
                return _cl_wy;
            }
            set
            {
                _cl_wy = value;
            }
        }




        /// <summary>
        /// VehicleGasoline and VehicleDiesel map to "cl_yl_z" and "cl_yl_y", keys that differ by
        /// one letter. A typo in either Name silently drops that value on deserialization instead
        /// of raising an error.
        /// </summary>
        [DataMember(Name = "cl_yl_z")]
        public string VehicleGasoline
        {
            get
            {
                return _cl_yl_z;
            }
            set
            {
                _cl_yl_z = value;
            }
        }




        [DataMember(Name = "cl_yl_y")]
        public string VehicleDiesel
        {
            get
            {
                return _cl_yl_y;
            }
            set
            {
                _cl_yl_y = value;
            }
        }




        [DataMember(Name = "cl_qt")]
        public string VehicleOther
        {
            get
            {
                return _cl_qt;
            }
            set
            {
                _cl_qt = value;
            }
        }




        /// <summary>
        /// 备注说明
        /// </summary>
        [DataMember(Name = "bzsm")]
        public string Remark
        {
            get
            {
                return _bzsm;
            }
            set
            {
                _bzsm = value;
            }
        }



        #endregion
    }
}
