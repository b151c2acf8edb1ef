namespace dalsavo
{
    /// <summary>
    /// One rate dial position: the rate used in sync mode and the one used in async mode.
    /// </summary>
    public class RateTableEntry
    {
        private ulong syncValue;
        private ulong asyncValue;

        public ulong SyncValue
        {
            get { return syncValue; }
            set { syncValue = value; }
        }

        public ulong AsyncValue
        {
            get { return asyncValue; }
            set { asyncValue = value; }
        }
    }
}
