namespace dalsavo
{
    /// <summary>
    /// Different ways in which to display the
    /// proportional rate
    /// </summary>
    public enum ProportionalRateDisplayMode
    {
        /// <summary>
        /// Ratio is value zero and the default until Percentage is chosen.
        /// </summary>
        Ratio, Percentage
    }
}
