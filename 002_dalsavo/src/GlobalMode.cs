/*
 * Enum with two global modes, BER and RTD; a value holds exactly one.
 */
namespace dalsavo
{
    public enum GlobalMode
    {
        BER,
        RTD
    }
}
