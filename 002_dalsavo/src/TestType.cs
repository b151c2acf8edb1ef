namespace dalsavo
{
    /// <summary>
    /// Which error count the error counter shows. Bit is zero, the default of a fresh setting.
    /// All is the sum of the bit, CRC and framing counts.
    /// </summary>
    public enum TestType
    {
        Bit,
        All,
        Block,
        Sec,
        CRC,
        Framing
    }
}
