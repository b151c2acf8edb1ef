/*
 * Holds the settings and state flags for one Modbus slave, each as a property that reads or writes
 * its field directly. The constructor starts the object inactive and out of sync, and a
 * StatsResults object is created for it up front.
 */
namespace dalsavo
{
    public class Modbus
    {
        /// <summary>
        /// Highest slave address offered as a constant; SlaveId itself stores any int without
        /// comparing against it.
        /// </summary>
        public const int MAX_MODBUS_SLAVE = 247;
        private int slaveId;
        private bool displayStats;
        private bool poll;
        private bool active;
        private bool txInverted;
        private bool rxInverted;
        private bool inSync;
        /// <summary>
        /// Created with the object, so Stats is non-null until a caller assigns a different object.
        /// </summary>
        private StatsResults stats = new StatsResults();

        public Modbus()
        {
            active = false;
            inSync = false;
        }

        public int SlaveId
        {
            get { return slaveId;}
            set { slaveId = value;}
        }

        public StatsResults Stats
        {
            get{return stats;}
            set{ stats = value;}
        }

        public bool DisplayStats
        {
            get { return displayStats; }
            set { displayStats = value; }
        }

        public bool Poll
        {
            get { return poll; }
            set { poll = value; }
        }

        public bool Active
        {
            get { return active; }
            set { active = value; }
        }

        public bool InSync
        {
            get { return inSync; }
            set { inSync = value; }
        }

        public bool TxInverted
        {
            get { return txInverted; }
            set { txInverted = value; }
        }

        public bool RxInverted
        {
            get { return rxInverted; }
            set { rxInverted = value; }
        }
    }
}
