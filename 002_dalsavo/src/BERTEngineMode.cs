/*
 * Enum with two engine modes, Hardware and Software, chosen as one value.
 */
namespace dalsavo
{
    public enum BERTEngineMode
    {
        Hardware, Software
    }
}
