namespace ScammerScoreboard.My.Resources
{
    internal static class Resources
    {
        private static System.Resources.ResourceManager resourceMan;

        internal static System.Resources.ResourceManager ResourceManager
        {
            get
            {
                if (resourceMan is null)
                {
                    resourceMan = new System.Resources.ResourceManager("ScammerScoreboard.Resources", typeof(Resources).Assembly);
                }

                return resourceMan;
            }
        }

        internal static System.Drawing.Bitmap wwb1
        {
            get
            {
                return (System.Drawing.Bitmap)ResourceManager.GetObject("wwb1");
            }
        }
    }
}
