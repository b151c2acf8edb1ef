namespace dalsavo
{
    /// <summary>
    /// The line interface of the port; its label text is passed to the engine as -i.
    /// </summary>
    public enum InterfaceType
    {
        X21,
        V35,
        RS530,
        RS449,
        RS485_2W,
        RS485_4W,
        V24
    }
}
