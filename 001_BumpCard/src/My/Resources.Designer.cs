namespace Bump_Card.My.Resources
{
    // The marble pictures of Resources.resx, the placeholder files of Mini Bump Card.
    internal class Resources
    {
        private static System.Resources.ResourceManager resourceMan;

        internal static System.Resources.ResourceManager ResourceManager
        {
            get
            {
                if (object.ReferenceEquals(resourceMan, null))
                {
                    resourceMan = new System.Resources.ResourceManager("Bump_Card.My.Resources", typeof(Resources).Assembly);
                }
                return resourceMan;
            }
        }

        internal static System.Drawing.Bitmap redMarble
        {
            get { return (System.Drawing.Bitmap)ResourceManager.GetObject("redMarble"); }
        }

        internal static System.Drawing.Bitmap yellowMarble
        {
            get { return (System.Drawing.Bitmap)ResourceManager.GetObject("yellowMarble"); }
        }

        internal static System.Drawing.Bitmap greenMarble
        {
            get { return (System.Drawing.Bitmap)ResourceManager.GetObject("greenMarble"); }
        }

        internal static System.Drawing.Bitmap blueMarble
        {
            get { return (System.Drawing.Bitmap)ResourceManager.GetObject("blueMarble"); }
        }

        internal static System.Drawing.Bitmap purpleMarble
        {
            get { return (System.Drawing.Bitmap)ResourceManager.GetObject("purpleMarble"); }
        }

        internal static System.Drawing.Bitmap orangeMarble
        {
            get { return (System.Drawing.Bitmap)ResourceManager.GetObject("orangeMarble"); }
        }

        internal static System.Drawing.Bitmap blackMarble
        {
            get { return (System.Drawing.Bitmap)ResourceManager.GetObject("blackMarble"); }
        }

        internal static System.Drawing.Bitmap rainbowMarble
        {
            get { return (System.Drawing.Bitmap)ResourceManager.GetObject("rainbowMarble"); }
        }

        internal static System.Drawing.Bitmap bully
        {
            get { return (System.Drawing.Bitmap)ResourceManager.GetObject("bully"); }
        }
    }
}
