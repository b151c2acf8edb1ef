/*
 * Exposes the program's basic settings as typed, read-only properties, each backed by the
 * ApplicationSettingsBase store under a key equal to its property name. Every property is
 * application scoped and has only a getter, so code here can read these values but cannot assign
 * or save them. A value comes from the application's configuration when it is present there, and
 * otherwise from the string in its DefaultSettingValue attribute, converted to the property's
 * declared type. All reads are meant to go through the one shared instance returned by Default.
 */
namespace dalsavo.Properties
{
    /// <summary>
    /// Read-only defaults of the basic settings, applied by Reset to defaults.
    /// </summary>
    internal sealed partial class AppSettings : global::System.Configuration.ApplicationSettingsBase {

        /// <summary>
        /// Created once, when the class is first used, and wrapped by Synchronized so that reads
        /// from several threads go through the synchronized wrapper instead of the bare instance.
        /// </summary>
        private static AppSettings defaultInstance = ((AppSettings)(global::System.Configuration.ApplicationSettingsBase.Synchronized(new AppSettings())));

        /// <summary>
        /// Returns the same wrapped instance on every call, so every reader shares one settings
        /// store.
        /// </summary>
        public static AppSettings Default {
            get {
                return defaultInstance;
            }
        }

        /// <summary>
        /// Every bool setting in this class defaults to "False", so when nothing is configured all
        /// the flags read false; DebuggerNonUserCode makes the debugger step over these getters.
        /// </summary>
        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool DTRState {
            get {
                // The key must match the property name exactly, because the settings base
                // registers each setting under its property name; renaming the property without
                // the string makes this lookup throw instead of returning a value.
                return ((bool)(this["DTRState"]));
            }
        }

        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool RTSState {
            get {
                return ((bool)(this["RTSState"]));
            }
        }

        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool TIVState {
            get {
                return ((bool)(this["TIVState"]));
            }
        }

        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool Async {
            get {
                return ((bool)(this["Async"]));
            }
        }

        /// <summary>
        /// Its default of -1 is the only negative default here, while every other index setting
        /// starts at 0, so code that uses this value to index a list has to handle -1 before
        /// indexing.
        /// </summary>
        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("-1")]
        public int CardIdx {
            get {
                return ((int)(this["CardIdx"]));
            }
        }

        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("0")]
        public int TestType {
            get {
                return ((int)(this["TestType"]));
            }
        }

        /// <summary>
        /// Like TestType, ClockingType, RateIdx, PatternIdx, TestLengthIdx,
        /// ProportionalRateDisplayMode and BERTEngineMode, this int defaults to 0.
        /// </summary>
        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("0")]
        public int InterfaceType {
            get {
                return ((int)(this["InterfaceType"]));
            }
        }

        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("0")]
        public int ClockingType {
            get {
                return ((int)(this["ClockingType"]));
            }
        }

        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("0")]
        public int RateIdx {
            get {
                return ((int)(this["RateIdx"]));
            }
        }

        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("0")]
        public int PatternIdx {
            get {
                return ((int)(this["PatternIdx"]));
            }
        }

        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("0")]
        public int TestLengthIdx {
            get {
                return ((int)(this["TestLengthIdx"]));
            }
        }

        /// <summary>
        /// Held as text, not as a number, so the default "NRZ" only matches code that compares
        /// against the same spelling.
        /// </summary>
        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("NRZ")]
        public string Encoding {
            get {
                return ((string)(this["Encoding"]));
            }
        }

        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool AdvancedClocking {
            get {
                return ((bool)(this["AdvancedClocking"]));
            }
        }

        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool InvertRxClock {
            get {
                return ((bool)(this["InvertRxClock"]));
            }
        }

        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool NRZIClocking {
            get {
                return ((bool)(this["NRZIClocking"]));
            }
        }

        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool Termination {
            get {
                return ((bool)(this["Termination"]));
            }
        }

        /// <summary>
        /// Unlike AsyncStopBits, this count is an int, so the default "8" is converted to the
        /// number 8.
        /// </summary>
        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("8")]
        public int AsyncDataBits {
            get {
                return ((int)(this["AsyncDataBits"]));
            }
        }

        /// <summary>
        /// The default "None" here, and in AsyncFlowControl, is plain text matched by spelling
        /// wherever it is read.
        /// </summary>
        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("None")]
        public string AsyncParity {
            get {
                return ((string)(this["AsyncParity"]));
            }
        }

        /// <summary>
        /// Stored as a string even though its default is "1", so readers compare or parse text here
        /// rather than using a number as they do for AsyncDataBits.
        /// </summary>
        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("1")]
        public string AsyncStopBits {
            get {
                return ((string)(this["AsyncStopBits"]));
            }
        }

        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("None")]
        public string AsyncFlowControl {
            get {
                return ((string)(this["AsyncFlowControl"]));
            }
        }

        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool BurstMode {
            get {
                return ((bool)(this["BurstMode"]));
            }
        }

        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool AudibleAlerts {
            get {
                return ((bool)(this["AudibleAlerts"]));
            }
        }

        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool AutoInvert {
            get {
                return ((bool)(this["AutoInvert"]));
            }
        }

        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool EnableLogging {
            get {
                return ((bool)(this["EnableLogging"]));
            }
        }

        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool RxOnlyMode {
            get {
                return ((bool)(this["RxOnlyMode"]));
            }
        }

        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("0")]
        public int ProportionalRateDisplayMode {
            get {
                return ((int)(this["ProportionalRateDisplayMode"]));
            }
        }

        /// <summary>
        /// Declared ulong, so the default "1000000" is converted to an unsigned 64-bit value, and a
        /// negative number given in the configuration cannot be converted to this type.
        /// </summary>
        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("1000000")]
        public ulong MaxLogFileSize {
            get {
                return ((ulong)(this["MaxLogFileSize"]));
            }
        }

        [global::System.Configuration.ApplicationScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("0")]
        public int BERTEngineMode {
            // Unboxing with (int) requires the stored object to be exactly an int; the settings
            // base converts the value to the property's declared type, so that type and this cast
            // have to be changed together.
            get {
                return ((int)(this["BERTEngineMode"]));
            }
        }
    }
}
