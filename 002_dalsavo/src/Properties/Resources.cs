/*
 * Gives typed access to the six bitmaps embedded in this assembly under the base name
 * dalsavo.Properties.Resources, through one ResourceManager made on first use and shared by every
 * getter.
 */
namespace dalsavo.Properties
{
    /// <summary>
    /// The images held in Resources.resx.
    /// </summary>
    internal class Resources
    {
        /// <summary>
        /// Null until ResourceManager is first read, then reused for every later lookup.
        /// </summary>
        private static global::System.Resources.ResourceManager resourceMan;

        internal static global::System.Resources.ResourceManager ResourceManager {
            get {
                if (object.ReferenceEquals(resourceMan, null)) {
                    // The base name must equal the embedded resource's full name, or the first
                    // lookup throws MissingManifestResourceException.
                    resourceMan = new global::System.Resources.ResourceManager("dalsavo.Properties.Resources", typeof(Resources).Assembly);
                }
                return resourceMan;
            }
        }

        internal static global::System.Drawing.Bitmap play {
            get {
                // GetObject returns null for a name that is not in the resources, so a renamed
                // image gives a null bitmap here rather than a failed cast.
                return ((global::System.Drawing.Bitmap)(ResourceManager.GetObject("play")));
            }
        }

        internal static global::System.Drawing.Bitmap stop {
            get {
                return ((global::System.Drawing.Bitmap)(ResourceManager.GetObject("stop")));
            }
        }

        internal static global::System.Drawing.Bitmap leftArrow {
            get {
                return ((global::System.Drawing.Bitmap)(ResourceManager.GetObject("leftArrow")));
            }
        }

        internal static global::System.Drawing.Bitmap leftArrowDisabled {
            get {
                return ((global::System.Drawing.Bitmap)(ResourceManager.GetObject("leftArrowDisabled")));
            }
        }

        internal static global::System.Drawing.Bitmap rightArrow {
            get {
                return ((global::System.Drawing.Bitmap)(ResourceManager.GetObject("rightArrow")));
            }
        }

        internal static global::System.Drawing.Bitmap rightArrowDisabled {
            get {
                return ((global::System.Drawing.Bitmap)(ResourceManager.GetObject("rightArrowDisabled")));
            }
        }
    }
}
