namespace dalsavo
{
    /// <summary>
    /// Clock source of the port. Int_TT and Ext_TT also use terminal timing.
    /// </summary>
    public enum ClockingType
    {
        Internal,
        External,
        Int_TT,
        Ext_TT,
        Bidirect
    }
}
