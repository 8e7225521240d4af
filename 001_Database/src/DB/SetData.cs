/*
 * Holds a timestamped on/off state, renders it as two quoted fields, and orders states by time
 * only, like PenData.
 */
using System;

namespace DB
{
    public class SetData : IComparable
    {
        public DateTime DT;
        public bool State;

        public SetData(DateTime DT, bool State)
        {
            this.DT = DT;
            this.State = State;
        }

        public override string ToString()
        {
            // State is written as a byte, so true becomes '1' and false becomes '0'.
            return "'" + DT + "','" + Convert.ToByte(State) + "'";
        }

        public int CompareTo(object rhs)
        {
            // A null argument or any other type compares as equal.
            if (rhs is SetData)
            {
                SetData rSetData = (SetData)rhs;

                if (this.DT < rSetData.DT)
                    return -1;
                else if (this.DT > rSetData.DT)
                    return 1;
                else
                    return 0;
            }
            else
                return 0;
        }
    }
}
