namespace dalsavo
{
    /// <summary>
    /// Allowed display modes for the test
    /// </summary>
    public enum DisplayMode
    {
        /// <summary>
        /// Count-only is value zero and the default for unset fields.
        /// </summary>
        DisplayCountOnly,
        DisplayRateOnly,
        DisplayBoth
    }
}
