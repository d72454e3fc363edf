namespace BSUNAT_V1.Properties
{
    /// <summary>
    /// The images of Resources.resx.
    /// </summary>
    internal class Resources
    {
        private static global::System.Resources.ResourceManager resourceMan;

        internal static global::System.Resources.ResourceManager ResourceManager
        {
            get
            {
                if (resourceMan == null)
                    resourceMan = new global::System.Resources.ResourceManager("BSUNAT_V1.Properties.Resources", typeof(Resources).Assembly);
                return resourceMan;
            }
        }

        internal static global::System.Drawing.Bitmap CorreosElectronicos
        {
            get { return (global::System.Drawing.Bitmap)ResourceManager.GetObject("CorreosElectronicos"); }
        }

        internal static global::System.Drawing.Bitmap Firma
        {
            get { return (global::System.Drawing.Bitmap)ResourceManager.GetObject("Firma"); }
        }

        internal static global::System.Drawing.Bitmap Sell_50
        {
            get { return (global::System.Drawing.Bitmap)ResourceManager.GetObject("Sell_50"); }
        }

        internal static global::System.Drawing.Bitmap HalconLogo
        {
            get { return (global::System.Drawing.Bitmap)ResourceManager.GetObject("HalconLogo"); }
        }
    }
}
