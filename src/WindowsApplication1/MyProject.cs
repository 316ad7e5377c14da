/*
 * Keeps one shared Form2 and one shared About in static fields, and each property builds its form
 * on first use, so callers reuse a window while it stays open.
 */
namespace WindowsApplication1.My
{
    internal static class MyProject
    {
        internal static class Forms
        {
            private static Form2 _Form2;
            private static About _About;

            // Default instances, made anew when there is none or the last was closed.
            internal static Form2 Form2
            {
                get
                {
                    // IsDisposed matters because a closed modeless form is disposed and cannot be
                    // shown again.
                    if ((_Form2 == null) || _Form2.IsDisposed)
                    {
                        _Form2 = new Form2();
                    }
                    return _Form2;
                }
            }

            internal static About About
            {
                get
                {
                    if ((_About == null) || _About.IsDisposed)
                    {
                        _About = new About();
                    }
                    return _About;
                }
            }
        }
    }
}
