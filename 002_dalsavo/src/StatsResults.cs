/*
 * Holds the thirteen counters of one test as plain long fields behind get/set properties, with no
 * check of sign or range. StatsForm.UpdateStats reads every property. It divides Duration, AS and
 * LOSDuration by 1,000,000 for display, and uses the same three as numerator and denominator of
 * the available and loss-of-signal rates. After Reset, a panel drawn from the object shows zeros,
 * and its rates are 0 too, because RateToString gives 0 while a total is 0.
 */
namespace dalsavo
{
    /// <summary>
    /// The counts of one test as the engine reports them. Duration is in microseconds.
    /// </summary>
    public class StatsResults
    {
        private long duration;
        private long rxCount;
        private long rxRate;
        private long blockCount;
        private long bitErrorCount;
        private long blockErrorCount;
        /// <summary>
        /// A count of seconds, unlike duration: StatsForm divides it by Duration / 1,000,000.0 for
        /// its rate.
        /// </summary>
        private long es;
        private long ses;
        /// <summary>
        /// Same unit as duration. StatsForm divides it by Duration for the available rate, and by
        /// 1,000,000 for the whole seconds shown.
        /// </summary>
        private long availableSecs;
        /// <summary>
        /// Also in duration's unit and shared with the same two divisions, so a run with no loss of
        /// signal shows a rate of 0.
        /// </summary>
        private long losDuration;
        private long lostCount;
        /// <summary>
        /// StatsForm shows this count in the row labelled Parity Errors.
        /// </summary>
        private long crcErrorCount;
        private long framingErrorCount;

        public long Duration
        {
            get { return duration; }
            set { duration = value; }
        }

        public long RxCount
        {
            get { return rxCount; }
            set { rxCount = value; }
        }

        /// <summary>
        /// Displayed as it stands; StatsForm fills no rate column for it.
        /// </summary>
        public long RxRate
        {
            get { return rxRate; }
            set { rxRate = value; }
        }

        public long BlockCount
        {
            get { return blockCount; }
            set { blockCount = value; }
        }

        public long BitErrorCount
        {
            get { return bitErrorCount; }
            set { bitErrorCount = value; }
        }

        public long BlockErrorCount
        {
            get { return blockErrorCount; }
            set { blockErrorCount = value; }
        }

        /// <summary>
        /// Errored seconds.
        /// </summary>
        public long ES
        {
            get { return es; }
            set { es = value; }
        }

        /// <summary>
        /// Severely errored seconds.
        /// </summary>
        public long SES
        {
            get { return ses; }
            set { ses = value; }
        }

        /// <summary>
        /// Available seconds.
        /// </summary>
        public long AS
        {
            get { return availableSecs; }
            set { availableSecs = value; }
        }

        public long LOSDuration
        {
            get { return losDuration; }
            set { losDuration = value; }
        }

        /// <summary>
        /// Number of losses of sync.
        /// </summary>
        public long LOSTCount
        {
            get { return lostCount; }
            set { lostCount = value; }
        }

        /// <summary>
        /// Parity errors.
        /// </summary>
        public long CRCErrorCount
        {
            get { return crcErrorCount; }
            set { crcErrorCount = value; }
        }

        public long FramingErrorCount
        {
            get { return framingErrorCount; }
            set { framingErrorCount = value; }
        }

        /// <summary>
        /// Sets all thirteen fields to 0; the properties are the class's only other writers.
        /// </summary>
        public void Reset()
        {
            duration = 0;
            rxCount = 0;
            rxRate = 0;
            blockCount = 0;
            bitErrorCount = 0;
            blockErrorCount = 0;
            es = 0;
            ses = 0;
            availableSecs = 0;
            losDuration = 0;
            lostCount = 0;
            crcErrorCount = 0;
            framingErrorCount = 0;
        }
    }
}
