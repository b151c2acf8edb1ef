using System.Linq;

namespace dalsavo
{
    /// <summary>
    /// Types of messages which can be passed
    /// from one unit to another
    /// </summary>
    public enum MultiDropMessageType
    {
        /// <summary>
        /// Echo is the only member, so every message has type Echo.
        /// </summary>
        Echo
    }
}
