/*
 * Holds one timestamped reading with its value and error byte, formats it as a row of quoted,
 * comma-separated fields, and orders readings by time alone so that a list of them sorts
 * chronologically.
 */
using System;

namespace DB
{
    public class PenData : IComparable
    {
        /// <summary>
        /// Дата и время наступления события 
        /// </summary>
        public DateTime DT;
        /// <summary>
        /// Значение 
        /// </summary>
        public double Value;
        /// <summary>
        /// Параметры ошибки 
        /// </summary>
        public byte Error;

        public PenData(DateTime DT, double Value, byte Error)
        {
            this.DT = DT;
            this.Value = Value;
            this.Error = Error;
        }

        public override string ToString()
        {
            // The date and the value are formatted with the current culture, so separators vary;
            // for example, 1.5 may appear as '1,5'.
            return "'" + DT + "','" + Value + "','" + Error + "'";
        }

        public int CompareTo(object rhs)
        {
            // A null or non-PenData argument counts as equal.
            if (rhs is PenData)
            {
                PenData rPenData = (PenData)rhs;

                if (this.DT < rPenData.DT)
                    return -1;
                else if (this.DT > rPenData.DT)
                    return 1;
                else
                    return 0;
            }
            else
                return 0;
        }
    }
}
