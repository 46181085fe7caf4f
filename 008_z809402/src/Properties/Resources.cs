/*
 * Gives lazy access to the assembly's resource table named z8094_02.Properties.Resources, plus a
 * culture value that callers can store and read back.
 */
using System.Reflection;
using System.Resources;
using System.Globalization;

namespace z8094_02.Properties {
    internal class Resources {
        private static ResourceManager _resMgr;
        /// <summary>
        /// Stays null until set, and only the Culture accessors in this class use it.
        /// </summary>
        private static CultureInfo _resCulture;
        internal Resources() { }
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
        public static ResourceManager ResourceManager {
            get {
                // Built on the first read and reused after that, so resources are located only
                // when first needed.
                if (_resMgr == null) {
                    _resMgr = new ResourceManager("z8094_02.Properties.Resources", typeof(Resources).Assembly);
                }
                return _resMgr;
            }
        }
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
        public static CultureInfo Culture {
            get { return _resCulture; }
            set { _resCulture = value; }
        }
    }
}
