namespace mappy1u9u2u1009p2.My.Resources
{
    using System;
    using System.CodeDom.Compiler;
    using System.ComponentModel;
    using System.Diagnostics;
    using System.Drawing;
    using System.Globalization;
    using System.Resources;
    using System.Runtime.CompilerServices;

    [GeneratedCode("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), DebuggerNonUserCode, CompilerGenerated]
    internal class Resources
    {
        private static ResourceManager resourceMan;
        private static CultureInfo resourceCulture;

        [EditorBrowsable(EditorBrowsableState.Advanced)]
        internal static ResourceManager ResourceManager
        {
            get
            {
                if (ReferenceEquals(resourceMan, null))
                    resourceMan = new ResourceManager("mappy1u9u2u1009p2.My.Resources.Resources", typeof(Resources).Assembly);
                return resourceMan;
            }
        }

        [EditorBrowsable(EditorBrowsableState.Advanced)]
        internal static CultureInfo Culture
        {
            get { return resourceCulture; }
            set { resourceCulture = value; }
        }

        internal static Bitmap Borg
        {
            get { return (Bitmap)ResourceManager.GetObject("Borg", resourceCulture); }
        }

        internal static Bitmap Exo
        {
            get { return (Bitmap)ResourceManager.GetObject("Exo", resourceCulture); }
        }

        internal static Bitmap Flutch
        {
            get { return (Bitmap)ResourceManager.GetObject("Flutch", resourceCulture); }
        }

        internal static Bitmap Spacebam
        {
            get { return (Bitmap)ResourceManager.GetObject("Spacebam", resourceCulture); }
        }

        internal static Bitmap go2
        {
            get { return (Bitmap)ResourceManager.GetObject("go2", resourceCulture); }
        }

        internal static Bitmap hell1snipbig2
        {
            get { return (Bitmap)ResourceManager.GetObject("hell1snipbig2", resourceCulture); }
        }

        internal static Bitmap kup
        {
            get { return (Bitmap)ResourceManager.GetObject("kup", resourceCulture); }
        }

        internal static Bitmap logo1
        {
            get { return (Bitmap)ResourceManager.GetObject("logo1", resourceCulture); }
        }

        internal static Bitmap tru1
        {
            get { return (Bitmap)ResourceManager.GetObject("tru1", resourceCulture); }
        }

        internal static Bitmap uf1
        {
            get { return (Bitmap)ResourceManager.GetObject("uf1", resourceCulture); }
        }
    }
}
