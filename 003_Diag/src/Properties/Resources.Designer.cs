namespace Diag.Properties {
    /// <summary>
    /// The images of Properties/Resources.resx: red and gray show a bit on and off.
    /// </summary>
    internal class Resources {

        private static global::System.Resources.ResourceManager resourceMan;

        internal static global::System.Resources.ResourceManager ResourceManager {
            get {
                if (object.ReferenceEquals(resourceMan, null)) {
                    resourceMan = new global::System.Resources.ResourceManager("Diag.Properties.Resources", typeof(Resources).Assembly);
                }
                return resourceMan;
            }
        }

        internal static global::System.Drawing.Bitmap red {
            get {
                return ((global::System.Drawing.Bitmap)(ResourceManager.GetObject("red")));
            }
        }

        internal static global::System.Drawing.Bitmap gray {
            get {
                return ((global::System.Drawing.Bitmap)(ResourceManager.GetObject("gray")));
            }
        }
    }
}
