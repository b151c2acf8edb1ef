using System;
using System.Collections;

namespace dalsavo
{
    /// <summary>
    /// Results of a round trip delay test. Times are in milliseconds. RTDTimes is the delay
    /// histogram: delay (uint) to packet count (uint), sorted by delay.
    /// </summary>
    public class RoundTripDelay
    {
        private long lostPackets;
        private long rxPackets;
        private long txPackets;
        private float pps;
        private float average;
        private float trend;
        private UInt32 rtdTime;
        private UInt32 trendTime;
        /// <summary>
        /// MaxValue means no delay has been seen yet.
        /// </summary>
        private UInt32 min = UInt32.MaxValue;
        private UInt32 max;
        private SortedList rtdTimes = new SortedList();

        public long LostPackets
        {
            get { return lostPackets; }
            set { lostPackets = value; }
        }

        public long RxPackets
        {
            get { return rxPackets; }
            set { rxPackets = value; }
        }

        public long TxPackets
        {
            get { return txPackets; }
            set { txPackets = value; }
        }

        /// <summary>
        /// Received packets per second.
        /// </summary>
        public float PPS
        {
            get { return pps; }
            set { pps = value; }
        }

        public float Average
        {
            get { return average; }
            set { average = value; }
        }

        public float Trend
        {
            get { return trend; }
            set { trend = value; }
        }

        /// <summary>
        /// The last delay.
        /// </summary>
        public UInt32 RTDTime
        {
            get { return rtdTime; }
            set { rtdTime = value; }
        }

        public UInt32 TrendTime
        {
            get { return trendTime; }
            set { trendTime = value; }
        }

        public UInt32 Min
        {
            get { return min; }
            set { min = value; }
        }

        public UInt32 Max
        {
            get { return max; }
            set { max = value; }
        }

        public SortedList RTDTimes
        {
            get { return rtdTimes; }
        }

        public void Reset()
        {
            lostPackets = 0;
            rxPackets = 0;
            txPackets = 0;
            pps = 0;
            average = 0;
            trend = 0;
            rtdTime = 0;
            trendTime = 0;
            min = UInt32.MaxValue;
            max = 0;
            rtdTimes.Clear();
        }
    }
}
