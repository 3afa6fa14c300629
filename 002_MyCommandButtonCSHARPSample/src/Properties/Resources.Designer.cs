namespace MyCommandButton_CSHARP_Sample.Properties
{
    /// <summary>
    /// The project's own images, read from Properties/Resources.resx.
    /// </summary>
    internal static class Resources
    {
        static System.Resources.ResourceManager resourceMan;

        internal static System.Resources.ResourceManager ResourceManager
        {
            get
            {
                if (resourceMan == null)
                    resourceMan = new System.Resources.ResourceManager("MyCommandButton_CSHARP_Sample.Properties.Resources", typeof(Resources).Assembly);
                return resourceMan;
            }
        }

        internal static System.Drawing.Bitmap cam
        {
            get { return (System.Drawing.Bitmap)ResourceManager.GetObject("cam"); }
        }
    }
}
