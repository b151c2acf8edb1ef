namespace dalsavo
{
    /// <summary>
    /// A simple enum to determine whether the
    /// device is a master or a slave
    /// </summary>
    public enum MultiDropDesignation
    {
        /// <summary>
        /// Master is zero, so an unset designation reads as Master.
        /// </summary>
        Master,
        Slave
    }
}
