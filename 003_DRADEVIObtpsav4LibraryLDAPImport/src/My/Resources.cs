using System.Resources;

namespace DRADEVIO.bt.psa.v4.Library.My.Resources
{
    /// <summary>
    /// The library's string resources (My/Resources.resx), looked up by ResourceLoader under keys
    /// built from each dialog's full type name.
    /// </summary>
    internal class Resources
    {
        private static ResourceManager myResourceManager;

        internal static ResourceManager ResourceManager
        {
            get
            {
                if (myResourceManager == null)
                {
                    myResourceManager = new ResourceManager("DRADEVIO.bt.psa.v4.Library.Resources", typeof(Resources).Assembly);
                }
                return myResourceManager;
            }
        }
    }
}
