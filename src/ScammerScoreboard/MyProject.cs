namespace ScammerScoreboard.My
{
    internal static class MyProject
    {
        internal static class Forms
        {
            private static about _about;

            // The default instance, made anew when there is none or the last was closed.
            internal static about about
            {
                get
                {
                    if (_about == null || _about.IsDisposed)
                    {
                        _about = new about();
                    }

                    return _about;
                }
            }
        }
    }
}
