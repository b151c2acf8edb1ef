/*
 * Each property reads or writes one named slot in the base class's value store and casts the
 * stored object to the property's type. For all but one property, the attribute text above it is
 * turned into the first-start value by the type's converter. Callers reach a single shared
 * instance through Default, built once when the type is first used. Values assigned through the
 * setters stay in memory until saved, since nothing here writes to disk. Several settings come in
 * banks of eight numbered slots with suffixes 0 to 7, and each slot is a separate key with its own
 * default.
 */
namespace dalsavo.Properties
{
    /// <summary>
    /// The user's settings, read by the MainForm constructor and written back on closing;
    /// Save() keeps them for the next run. The defaults are those of a first start.
    /// </summary>
    internal sealed partial class Settings : global::System.Configuration.ApplicationSettingsBase {

        /// <summary>
        /// Built once, on first use of the type, and kept for the rest of the run. Synchronized
        /// wraps the new instance so that reads and writes from more than one thread go through one
        /// lock. Code that creates its own instance with new Settings() gets a separate in-memory
        /// copy, so changes made through one object are not seen through the other until saved and
        /// reloaded.
        /// </summary>
        private static Settings defaultInstance = ((Settings)(global::System.Configuration.ApplicationSettingsBase.Synchronized(new Settings())));

        /// <summary>
        /// Returns the same wrapped object on every call, so a value assigned through Default in
        /// one place reads back through Default anywhere else in the run, even before any save.
        /// </summary>
        public static Settings Default {
            get {
                return defaultInstance;
            }
        }

        /// <summary>
        /// User-scoped, so each user keeps their own stored value. When no saved value exists, the
        /// attribute text "False" is converted to the bool false. Every bool setting in this class
        /// has that same first-start value.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool DTRState {
            get {
                // The base indexer returns object, and the cast unboxes it, so the stored value
                // must be a bool. The key text has to equal the property name, because the base
                // class registers each setting under its property's name. Renaming one without the
                // other makes the indexer throw for an unknown setting.
                return ((bool)(this["DTRState"]));
            }
            set {
                // Assigning goes through the base indexer, which raises SettingChanging first (a
                // handler can cancel the change) and then PropertyChanged. The new value lives
                // only in this in-memory object until it is saved.
                this["DTRState"] = value;
            }
        }

        /// <summary>
        /// A separate key from DTRState with the same false default, so assigning or saving one
        /// flag leaves the other exactly as it was.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool RTSState {
            get {
                return ((bool)(this["RTSState"]));
            }
            set {
                this["RTSState"] = value;
            }
        }

        /// <summary>
        /// Read before any assignment or saved value, this yields false from the attribute text.
        /// The setter stores whatever bool it is given without checking other flags.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool TIVState {
            get {
                return ((bool)(this["TIVState"]));
            }
            set {
                this["TIVState"] = value;
            }
        }

        /// <summary>
        /// A plain flag with a false default. The Async-prefixed settings further down are separate
        /// keys and keep their own values whatever this flag holds.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool Async {
            get {
                return ((bool)(this["Async"]));
            }
            set {
                this["Async"] = value;
            }
        }

        /// <summary>
        /// The only int setting here whose default is -1. The setter accepts any int and nothing in
        /// this class clamps it, so code that uses the value to pick from a zero-based list must
        /// handle a negative value on first start.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("-1")]
        public int CardIdx {
            get {
                return ((int)(this["CardIdx"]));
            }
            set {
                this["CardIdx"] = value;
            }
        }

        /// <summary>
        /// Kept as a plain int with default 0. No setter in this class checks a range, so the set
        /// of valid numbers rests with the code that reads the value.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("0")]
        public int TestType {
            get {
                return ((int)(this["TestType"]));
            }
            set {
                this["TestType"] = value;
            }
        }

        /// <summary>
        /// Another int with default 0. The getter's cast is an unbox, not a numeric conversion, so
        /// it only succeeds when the stored object is an int.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("0")]
        public int InterfaceType {
            get {
                return ((int)(this["InterfaceType"]));
            }
            set {
                this["InterfaceType"] = value;
            }
        }

        /// <summary>
        /// Int with default 0, stored and returned unchanged; any number, including a negative one,
        /// can be assigned.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("0")]
        public int ClockingType {
            get {
                return ((int)(this["ClockingType"]));
            }
            set {
                this["ClockingType"] = value;
            }
        }

        /// <summary>
        /// Defaults to 0, the lowest value a zero-based index can take. Nothing ties it to the size
        /// of any bank, so a value past the end is stored as given.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("0")]
        public int RateIdx {
            get {
                return ((int)(this["RateIdx"]));
            }
            set {
                this["RateIdx"] = value;
            }
        }

        /// <summary>
        /// Int with default 0. Like the other index-named settings, its setter stores any int,
        /// including values beyond 7 or below 0.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("0")]
        public int PatternIdx {
            get {
                return ((int)(this["PatternIdx"]));
            }
            set {
                this["PatternIdx"] = value;
            }
        }

        /// <summary>
        /// Int with default 0, kept apart from TestLengthType further down; each is its own key and
        /// neither setter changes the other.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("0")]
        public int TestLengthIdx {
            get {
                return ((int)(this["TestLengthIdx"]));
            }
            set {
                this["TestLengthIdx"] = value;
            }
        }

        /// <summary>
        /// Held as text with default "NRZ" rather than as an enum. Any string, including an
        /// unexpected or misspelled one, is stored and returned without complaint, so a comparison
        /// against it must match the text exactly.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("NRZ")]
        public string Encoding {
            get {
                return ((string)(this["Encoding"]));
            }
            set {
                this["Encoding"] = value;
            }
        }

        /// <summary>
        /// False on first start. It is independent of ClockingType, so both can be saved with
        /// values that disagree.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool AdvancedClocking {
            get {
                return ((bool)(this["AdvancedClocking"]));
            }
            set {
                this["AdvancedClocking"] = value;
            }
        }

        /// <summary>
        /// Bool with a false default, stored under its own key; assigning it changes only this
        /// flag.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool InvertRxClock {
            get {
                return ((bool)(this["InvertRxClock"]));
            }
            set {
                this["InvertRxClock"] = value;
            }
        }

        /// <summary>
        /// False on first start. It is a separate key from the Encoding text above, so the two can
        /// hold values that do not agree.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool NRZIClocking {
            get {
                return ((bool)(this["NRZIClocking"]));
            }
            set {
                this["NRZIClocking"] = value;
            }
        }

        /// <summary>
        /// Bool, false on first start, returned exactly as last assigned or saved.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool Termination {
            get {
                return ((bool)(this["Termination"]));
            }
            set {
                this["Termination"] = value;
            }
        }

        /// <summary>
        /// Stored as int with default 8, while the parity, stop-bit and flow-control settings that
        /// follow are strings. Code that moves all four into one port setup has to convert the text
        /// ones itself.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("8")]
        public int AsyncDataBits {
            get {
                return ((int)(this["AsyncDataBits"]));
            }
            set {
                this["AsyncDataBits"] = value;
            }
        }

        /// <summary>
        /// Text with default "None", not an enum value. A spelling in other letter case is kept as
        /// written, so matching it against enum names needs a case-insensitive parse or an exact
        /// match.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("None")]
        public string AsyncParity {
            get {
                return ((string)(this["AsyncParity"]));
            }
            set {
                this["AsyncParity"] = value;
            }
        }

        /// <summary>
        /// The default is the text "1", not a number. A caller that needs a count or an enum must
        /// parse this string, and the parse fails on text that is neither a number nor a known
        /// name.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("1")]
        public string AsyncStopBits {
            get {
                return ((string)(this["AsyncStopBits"]));
            }
            set {
                this["AsyncStopBits"] = value;
            }
        }

        /// <summary>
        /// Text with default "None", stored as given. Like the parity setting, it is not checked
        /// against any fixed list of names.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("None")]
        public string AsyncFlowControl {
            get {
                return ((string)(this["AsyncFlowControl"]));
            }
            set {
                this["AsyncFlowControl"] = value;
            }
        }

        /// <summary>
        /// Bool, false on first start, with no link to the test-length or timing settings below.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool BurstMode {
            get {
                return ((bool)(this["BurstMode"]));
            }
            set {
                this["BurstMode"] = value;
            }
        }

        /// <summary>
        /// Bool with a false default; the setter stores the value and nothing more.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool AudibleAlerts {
            get {
                return ((bool)(this["AudibleAlerts"]));
            }
            set {
                this["AudibleAlerts"] = value;
            }
        }

        /// <summary>
        /// False on first start, kept under its own key apart from InvertRxClock.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool AutoInvert {
            get {
                return ((bool)(this["AutoInvert"]));
            }
            set {
                this["AutoInvert"] = value;
            }
        }

        /// <summary>
        /// Bool, false on first start. It is stored apart from MaxLogFileSize, which keeps its
        /// value whether this flag is on or off.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool EnableLogging {
            get {
                return ((bool)(this["EnableLogging"]));
            }
            set {
                this["EnableLogging"] = value;
            }
        }

        /// <summary>
        /// Bool with a false default, returned exactly as last assigned or saved.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool RxOnlyMode {
            get {
                return ((bool)(this["RxOnlyMode"]));
            }
            set {
                this["RxOnlyMode"] = value;
            }
        }

        /// <summary>
        /// Int with default 0, accepted as any int by the setter.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("0")]
        public int ProportionalRateDisplayMode {
            get {
                return ((int)(this["ProportionalRateDisplayMode"]));
            }
            set {
                this["ProportionalRateDisplayMode"] = value;
            }
        }

        /// <summary>
        /// Unsigned 64-bit with default 1000000. A negative size cannot be assigned without an
        /// explicit cast, and an unchecked cast of -1 would wrap to 18446744073709551615.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("1000000")]
        public ulong MaxLogFileSize {
            // The unbox needs the stored object to be a ulong exactly. An int or long in the slot
            // would throw here rather than widen.
            get {
                return ((ulong)(this["MaxLogFileSize"]));
            }
            set {
                this["MaxLogFileSize"] = value;
            }
        }

        /// <summary>
        /// Int with default 0, another selector kept as a plain number with no range check.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("0")]
        public int BERTEngineMode {
            get {
                return ((int)(this["BERTEngineMode"]));
            }
            set {
                this["BERTEngineMode"] = value;
            }
        }

        /// <summary>
        /// First of eight sync-rate slots, SyncRate0 to SyncRate7, whose defaults rise 4800, 9600,
        /// 48000, 64000, 128000, 512000, 1024000, 2048000. Each slot is its own key, so changing
        /// one leaves the rest, and nothing keeps the slots in rising order once a user edits them.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("4800")]
        public ulong SyncRate0 {
            // Stored as ulong, far wider than the largest default of 2048000, so rates beyond the
            // int range can be kept.
            get {
                return ((ulong)(this["SyncRate0"]));
            }
            set {
                this["SyncRate0"] = value;
            }
        }

        /// <summary>
        /// Default 9600, twice the value of slot 0. Changing slot 0 does not change this one.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("9600")]
        public ulong SyncRate1 {
            get {
                return ((ulong)(this["SyncRate1"]));
            }
            set {
                this["SyncRate1"] = value;
            }
        }

        /// <summary>
        /// Default 48000, five times slot 1. Unlike the async bank below, these steps are not a
        /// fixed ratio.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("48000")]
        public ulong SyncRate2 {
            get {
                return ((ulong)(this["SyncRate2"]));
            }
            set {
                this["SyncRate2"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("64000")]
        public ulong SyncRate3 {
            get {
                return ((ulong)(this["SyncRate3"]));
            }
            set {
                this["SyncRate3"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("128000")]
        public ulong SyncRate4 {
            get {
                return ((ulong)(this["SyncRate4"]));
            }
            set {
                this["SyncRate4"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("512000")]
        public ulong SyncRate5 {
            get {
                return ((ulong)(this["SyncRate5"]));
            }
            set {
                this["SyncRate5"] = value;
            }
        }

        /// <summary>
        /// Default 1024000, half of slot 7. The two are stored separately and have no link once
        /// edited.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("1024000")]
        public ulong SyncRate6 {
            get {
                return ((ulong)(this["SyncRate6"]));
            }
            set {
                this["SyncRate6"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("2048000")]
        public ulong SyncRate7 {
            get {
                return ((ulong)(this["SyncRate7"]));
            }
            set {
                this["SyncRate7"] = value;
            }
        }

        /// <summary>
        /// First of eight async-rate slots with defaults 300, 600, 1200, 2400, 4800, 9600, 19200,
        /// 115200. Each step up to slot 6 doubles the previous value, then slot 7 is six times slot
        /// 6, so a slot's value cannot be derived from its neighbours.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("300")]
        public ulong AsyncRate0 {
            get {
                return ((ulong)(this["AsyncRate0"]));
            }
            set {
                this["AsyncRate0"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("600")]
        public ulong AsyncRate1 {
            get {
                return ((ulong)(this["AsyncRate1"]));
            }
            set {
                this["AsyncRate1"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("1200")]
        public ulong AsyncRate2 {
            get {
                return ((ulong)(this["AsyncRate2"]));
            }
            set {
                this["AsyncRate2"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("2400")]
        public ulong AsyncRate3 {
            get {
                return ((ulong)(this["AsyncRate3"]));
            }
            set {
                this["AsyncRate3"] = value;
            }
        }

        /// <summary>
        /// Default 4800, the same number as SyncRate0, but the two are separate keys and can
        /// diverge.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("4800")]
        public ulong AsyncRate4 {
            get {
                return ((ulong)(this["AsyncRate4"]));
            }
            set {
                this["AsyncRate4"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("9600")]
        public ulong AsyncRate5 {
            get {
                return ((ulong)(this["AsyncRate5"]));
            }
            set {
                this["AsyncRate5"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("19200")]
        public ulong AsyncRate6 {
            get {
                return ((ulong)(this["AsyncRate6"]));
            }
            set {
                this["AsyncRate6"] = value;
            }
        }

        /// <summary>
        /// Default 115200, the largest of the async bank and 19200 × 6, not a doubling of slot 6.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("115200")]
        public ulong AsyncRate7 {
            get {
                return ((ulong)(this["AsyncRate7"]));
            }
            set {
                this["AsyncRate7"] = value;
            }
        }

        /// <summary>
        /// First of eight pattern slots held as text. The defaults mix digit strings such as "63"
        /// and "2047" with letters and ratios such as "QRSS" and "1:7", so the value is a label to
        /// match, not a number to compute with.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("63")]
        public string Pattern0 {
            get {
                return ((string)(this["Pattern0"]));
            }
            set {
                this["Pattern0"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("511")]
        public string Pattern1 {
            get {
                return ((string)(this["Pattern1"]));
            }
            set {
                this["Pattern1"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("2047")]
        public string Pattern2 {
            get {
                return ((string)(this["Pattern2"]));
            }
            set {
                this["Pattern2"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("QRSS")]
        public string Pattern3 {
            get {
                return ((string)(this["Pattern3"]));
            }
            set {
                this["Pattern3"] = value;
            }
        }

        /// <summary>
        /// The default "1:1" contains a colon, so int.Parse on this slot's default throws a
        /// FormatException. Only slots 0 to 2 default to digit-only text.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("1:1")]
        public string Pattern4 {
            get {
                return ((string)(this["Pattern4"]));
            }
            set {
                this["Pattern4"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("1:7")]
        public string Pattern5 {
            get {
                return ((string)(this["Pattern5"]));
            }
            set {
                this["Pattern5"] = value;
            }
        }

        /// <summary>
        /// Default "MK", two letters. Like every pattern slot, it is stored as written with no
        /// check against a fixed list.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("MK")]
        public string Pattern6 {
            get {
                return ((string)(this["Pattern6"]));
            }
            set {
                this["Pattern6"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("SP")]
        public string Pattern7 {
            get {
                return ((string)(this["Pattern7"]));
            }
            set {
                this["Pattern7"] = value;
            }
        }

        /// <summary>
        /// First of eight user pattern names. The default text counts from one while the suffix
        /// counts from zero, so UserPatternName0 starts as "USR1" and UserPatternName7 as "USR8".
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("USR1")]
        public string UserPatternName0 {
            get {
                return ((string)(this["UserPatternName0"]));
            }
            set {
                this["UserPatternName0"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("USR2")]
        public string UserPatternName1 {
            get {
                return ((string)(this["UserPatternName1"]));
            }
            set {
                this["UserPatternName1"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("USR3")]
        public string UserPatternName2 {
            get {
                return ((string)(this["UserPatternName2"]));
            }
            set {
                this["UserPatternName2"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("USR4")]
        public string UserPatternName3 {
            get {
                return ((string)(this["UserPatternName3"]));
            }
            set {
                this["UserPatternName3"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("USR5")]
        public string UserPatternName4 {
            get {
                return ((string)(this["UserPatternName4"]));
            }
            set {
                this["UserPatternName4"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("USR6")]
        public string UserPatternName5 {
            get {
                return ((string)(this["UserPatternName5"]));
            }
            set {
                this["UserPatternName5"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("USR7")]
        public string UserPatternName6 {
            get {
                return ((string)(this["UserPatternName6"]));
            }
            set {
                this["UserPatternName6"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("USR8")]
        public string UserPatternName7 {
            get {
                return ((string)(this["UserPatternName7"]));
            }
            set {
                this["UserPatternName7"] = value;
            }
        }

        /// <summary>
        /// First of eight user pattern file slots. All eight default to the literal text
        /// "&lt;filename&gt;", not an empty string or null, so a test for an unset path must
        /// compare against that text. Used as a path it fails, since '&lt;' and '&gt;' are not
        /// allowed in Windows file names.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("<filename>")]
        public string UserPatternFile0 {
            get {
                return ((string)(this["UserPatternFile0"]));
            }
            set {
                this["UserPatternFile0"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("<filename>")]
        public string UserPatternFile1 {
            get {
                return ((string)(this["UserPatternFile1"]));
            }
            set {
                this["UserPatternFile1"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("<filename>")]
        public string UserPatternFile2 {
            get {
                return ((string)(this["UserPatternFile2"]));
            }
            set {
                this["UserPatternFile2"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("<filename>")]
        public string UserPatternFile3 {
            get {
                return ((string)(this["UserPatternFile3"]));
            }
            set {
                this["UserPatternFile3"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("<filename>")]
        public string UserPatternFile4 {
            get {
                return ((string)(this["UserPatternFile4"]));
            }
            set {
                this["UserPatternFile4"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("<filename>")]
        public string UserPatternFile5 {
            get {
                return ((string)(this["UserPatternFile5"]));
            }
            set {
                this["UserPatternFile5"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("<filename>")]
        public string UserPatternFile6 {
            get {
                return ((string)(this["UserPatternFile6"]));
            }
            set {
                this["UserPatternFile6"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("<filename>")]
        public string UserPatternFile7 {
            get {
                return ((string)(this["UserPatternFile7"]));
            }
            set {
                this["UserPatternFile7"] = value;
            }
        }

        /// <summary>
        /// First of eight user pattern type slots, each defaulting to "BIN". The name, file and
        /// type banks share no storage, so changing one slot's type leaves the name and file in
        /// that slot untouched.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("BIN")]
        public string UserPatternType0 {
            get {
                return ((string)(this["UserPatternType0"]));
            }
            set {
                this["UserPatternType0"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("BIN")]
        public string UserPatternType1 {
            get {
                return ((string)(this["UserPatternType1"]));
            }
            set {
                this["UserPatternType1"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("BIN")]
        public string UserPatternType2 {
            get {
                return ((string)(this["UserPatternType2"]));
            }
            set {
                this["UserPatternType2"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("BIN")]
        public string UserPatternType3 {
            get {
                return ((string)(this["UserPatternType3"]));
            }
            set {
                this["UserPatternType3"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("BIN")]
        public string UserPatternType4 {
            get {
                return ((string)(this["UserPatternType4"]));
            }
            set {
                this["UserPatternType4"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("BIN")]
        public string UserPatternType5 {
            get {
                return ((string)(this["UserPatternType5"]));
            }
            set {
                this["UserPatternType5"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("BIN")]
        public string UserPatternType6 {
            get {
                return ((string)(this["UserPatternType6"]));
            }
            set {
                this["UserPatternType6"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("BIN")]
        public string UserPatternType7 {
            get {
                return ((string)(this["UserPatternType7"]));
            }
            set {
                this["UserPatternType7"] = value;
            }
        }

        /// <summary>
        /// First of eight test-length slots kept as text, with defaults "CONT", "512", "1000",
        /// "1024", "2048", "10K", "10^4", "10^5". Only slots 1 to 4 parse as plain integers, and
        /// the other four need their own handling.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("CONT")]
        public string TestLength0 {
            get {
                return ((string)(this["TestLength0"]));
            }
            set {
                this["TestLength0"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("512")]
        public string TestLength1 {
            get {
                return ((string)(this["TestLength1"]));
            }
            set {
                this["TestLength1"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("1000")]
        public string TestLength2 {
            get {
                return ((string)(this["TestLength2"]));
            }
            set {
                this["TestLength2"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("1024")]
        public string TestLength3 {
            get {
                return ((string)(this["TestLength3"]));
            }
            set {
                this["TestLength3"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("2048")]
        public string TestLength4 {
            get {
                return ((string)(this["TestLength4"]));
            }
            set {
                this["TestLength4"] = value;
            }
        }

        /// <summary>
        /// "10K" ends in a letter, so a plain integer parse of this default throws. It is stored
        /// and returned as the raw text.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("10K")]
        public string TestLength5 {
            get {
                return ((string)(this["TestLength5"]));
            }
            set {
                this["TestLength5"] = value;
            }
        }

        /// <summary>
        /// The caret in "10^4" is part of the stored text. In C# '^' is exclusive-or, so the
        /// default is kept as a string and not as any computed number.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("10^4")]
        public string TestLength6 {
            get {
                return ((string)(this["TestLength6"]));
            }
            set {
                this["TestLength6"] = value;
            }
        }

        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("10^5")]
        public string TestLength7 {
            get {
                return ((string)(this["TestLength7"]));
            }
            set {
                this["TestLength7"] = value;
            }
        }

        /// <summary>
        /// The only property with no default attribute, so until a collection is assigned and
        /// saved, the getter can return null rather than an empty list.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public global::System.Collections.Specialized.StringCollection MultiDropSlaveList {
            get {
                // The cast is a reference conversion, so a null slot passes through as null
                // instead of throwing. Callers that add entries must create a collection first and
                // assign it here.
                return ((global::System.Collections.Specialized.StringCollection)(this["MultiDropSlaveList"]));
            }
            set {
                this["MultiDropSlaveList"] = value;
            }
        }

        /// <summary>
        /// Bool, false on first start. The other MultiDrop settings keep their stored values
        /// whether this is on or off.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool MultiDropMode {
            get {
                return ((bool)(this["MultiDropMode"]));
            }
            set {
                this["MultiDropMode"] = value;
            }
        }

        /// <summary>
        /// Int with default 1, unlike the other int selectors, which start at 0 (or -1 for
        /// CardIdx). The setter still accepts any int.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("1")]
        public int MultiDropDesignation {
            get {
                return ((int)(this["MultiDropDesignation"]));
            }
            set {
                this["MultiDropDesignation"] = value;
            }
        }

        /// <summary>
        /// Int with default 0, kept apart from MultiDropDesignation even though both select among
        /// modes by number.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("0")]
        public int MultiDropType {
            get {
                return ((int)(this["MultiDropType"]));
            }
            set {
                this["MultiDropType"] = value;
            }
        }

        /// <summary>
        /// Unsigned with default 249. A uint slot can hold values up to 4294967295, and nothing
        /// here caps it lower.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("249")]
        public uint MultiDropSize {
            get {
                return ((uint)(this["MultiDropSize"]));
            }
            set {
                this["MultiDropSize"] = value;
            }
        }

        /// <summary>
        /// False on first start; a separate key from MultiDropMode.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool MultiDropPollQuietSlaves {
            get {
                return ((bool)(this["MultiDropPollQuietSlaves"]));
            }
            set {
                this["MultiDropPollQuietSlaves"] = value;
            }
        }

        /// <summary>
        /// Unsigned with default 1. An unchecked subtraction of 1 from a stored 0 wraps to
        /// 4294967295 rather than going negative.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("1")]
        public uint MultiDropSlaveId {
            get {
                return ((uint)(this["MultiDropSlaveId"]));
            }
            set {
                this["MultiDropSlaveId"] = value;
            }
        }

        /// <summary>
        /// Int with default 0, stored apart from the other display-mode setting,
        /// ProportionalRateDisplayMode.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("0")]
        public int MultiDropDisplayMode {
            get {
                return ((int)(this["MultiDropDisplayMode"]));
            }
            set {
                this["MultiDropDisplayMode"] = value;
            }
        }

        /// <summary>
        /// Int with default 0. It is stored separately from TestLengthIdx and the TestTime value
        /// below, and nothing here keeps them consistent.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("0")]
        public int TestLengthType {
            get {
                return ((int)(this["TestLengthType"]));
            }
            set {
                this["TestLengthType"] = value;
            }
        }

        /// <summary>
        /// Int with default 300, five times the SyncTime default of 60. The two are separate keys
        /// and can be set independently.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("300")]
        public int TestTime {
            get {
                return ((int)(this["TestTime"]));
            }
            set {
                this["TestTime"] = value;
            }
        }

        /// <summary>
        /// Int with default 60. Being signed, it can hold a negative number if one is assigned.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("60")]
        public int SyncTime {
            get {
                return ((int)(this["SyncTime"]));
            }
            set {
                this["SyncTime"] = value;
            }
        }

        /// <summary>
        /// Unsigned with default 1, so it can never be negative. A zero still fits and is stored
        /// without complaint.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("1")]
        public uint RoundTripDelayPayloadLength {
            get {
                return ((uint)(this["RoundTripDelayPayloadLength"]));
            }
            set {
                this["RoundTripDelayPayloadLength"] = value;
            }
        }

        /// <summary>
        /// Unsigned with default 0, the only round-trip setting that starts at zero.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("0")]
        public uint RoundTripDelayTransmitDelay {
            get {
                return ((uint)(this["RoundTripDelayTransmitDelay"]));
            }
            set {
                this["RoundTripDelayTransmitDelay"] = value;
            }
        }

        /// <summary>
        /// Unsigned with default 1000, a thousand times the payload-length default. Each of the
        /// three round-trip settings is read and written separately.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("1000")]
        public uint RoundTripDelayReceiveTimeout {
            get {
                return ((uint)(this["RoundTripDelayReceiveTimeout"]));
            }
            set {
                this["RoundTripDelayReceiveTimeout"] = value;
            }
        }

        /// <summary>
        /// The default text "Column" is turned into SeriesChartType.Column by the enum's type
        /// converter when no saved value exists. The value is kept under the member's name, so it
        /// reads back as the same enum member.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("Column")]
        public global::System.Windows.Forms.DataVisualization.Charting.SeriesChartType RoundTripDelayChartType {
            get {
                // Unboxing needs the stored object to be this enum type. An int with the same
                // numeric value would throw here rather than convert.
                return ((global::System.Windows.Forms.DataVisualization.Charting.SeriesChartType)(this["RoundTripDelayChartType"]));
            }
            set {
                this["RoundTripDelayChartType"] = value;
            }
        }

        /// <summary>
        /// Unsigned with default 0. Nothing in this class relates it to the other mode settings,
        /// each of which keeps its own key.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("0")]
        public uint GlobalMode {
            get {
                return ((uint)(this["GlobalMode"]));
            }
            set {
                this["GlobalMode"] = value;
            }
        }

        /// <summary>
        /// The Point type converter turns the text "100, 100" into a point at X = 100, Y = 100. The
        /// saved point is kept as is, with no check that it lies on a screen attached at the next
        /// start.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("100, 100")]
        public global::System.Drawing.Point MainFormLocation {
            get {
                return ((global::System.Drawing.Point)(this["MainFormLocation"]));
            }
            set {
                this["MainFormLocation"] = value;
            }
        }

        /// <summary>
        /// The Size type converter turns "660, 262" into Width = 660, Height = 262. Any size can be
        /// assigned, including a zero or negative one, since Size holds signed ints.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("660, 262")]
        public global::System.Drawing.Size MainFormSize {
            get {
                return ((global::System.Drawing.Size)(this["MainFormSize"]));
            }
            set {
                this["MainFormSize"] = value;
            }
        }

        /// <summary>
        /// The default "Normal" becomes FormWindowState.Normal. The location, size and state are
        /// three separate keys, so each can be saved or reset without the others.
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("Normal")]
        public global::System.Windows.Forms.FormWindowState MainFormWindowState {
            get {
                // Unboxing needs a FormWindowState in the slot. The value comes back as whichever
                // of the enum's members was last assigned or saved.
                return ((global::System.Windows.Forms.FormWindowState)(this["MainFormWindowState"]));
            }
            set {
                this["MainFormWindowState"] = value;
            }
        }
    }
}
