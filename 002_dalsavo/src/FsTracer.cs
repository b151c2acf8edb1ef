/*
 * Filters trace messages against one shared static level and writes the ones that pass through
 * System.Diagnostics.Trace.
 */
using System.Diagnostics;


namespace dalsavo
{
    public class FsTracer
    {
        public const int FS_TRACELEVEL_ALWAYS = 0;
        public const int FS_TRACELEVEL_ERROR = 1;
        public const int FS_TRACELEVEL_NORMAL = 2;
        public const int FS_TRACELEVEL_VERBOSE = 3;


        /// <summary>
        /// Starts at zero, so only ALWAYS messages pass until SetTraceLevel is called.
        /// </summary>
        static int m_TraceLevel;

        public static void SetTraceLevel(int level)
        {
            m_TraceLevel = level;
        }


        public static void FsTraceLine(int level, string str)
        {
            // With NORMAL set, ERROR (1) passes and VERBOSE (3) is dropped.
            if (level <= m_TraceLevel)
            {

                Trace.WriteLine(str);

            }
        }

    }


}
