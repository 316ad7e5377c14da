/*
 * Runs a new Form1 as the main window until it closes.
 */
using System;
using System.Windows.Forms;

namespace ScammerScoreboard
{
    internal static class Program
    {
        [STAThread]
        private static void Main()
        {
            Application.Run(new Form1());
        }
    }
}
