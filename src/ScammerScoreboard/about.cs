/*
 * Builds the about window's labels by running the designer layout.
 */
namespace ScammerScoreboard
{
    public partial class about
    {
        public about()
        {
            InitializeComponent();
        }
    }
}
