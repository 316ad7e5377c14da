/*
 * Keeps a running score in Label6's text, its only store: Button1 to Button14 each add 10 through
 * add, Button15 adds 5 through bonus, and Button16 resets it to 0. The other handlers open the
 * about form or a link and never touch the score.
 */
using System;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace ScammerScoreboard
{
    public partial class Form1
    {
        public Form1()
        {
            Load += Form1_Load;
            InitializeComponent();
        }

        private void Form1_Load(object sender, EventArgs e)
        {
        }

        /// <summary>
        /// Reads the score back from Label6.Text, adds 10 and writes it back, so the label must
        /// hold an integer; "20" becomes "30". The returned Action is always null and no caller
        /// uses it.
        /// </summary>
        public Action add()
        {
            int points = 10;
            int score = Conversions.ToInteger(Label6.Text);
            // checked makes a sum past int.MaxValue throw OverflowException instead of wrapping to
            // a negative score.
            Label6.Text = Conversions.ToString(checked(points + score));
            return null;
        }

        /// <summary>
        /// Same read-add-write as add with 5 points, so "30" becomes "35".
        /// </summary>
        public Action bonus()
        {
            int points = 5;
            int score = Conversions.ToInteger(Label6.Text);
            Label6.Text = Conversions.ToString(checked(points + score));
            return null;
        }

        private void Button1_Click(object sender, EventArgs e)
        {
            add();
        }

        private void Button2_Click(object sender, EventArgs e)
        {
            add();
        }

        private void Button3_Click(object sender, EventArgs e)
        {
            add();
        }

        private void Button4_Click(object sender, EventArgs e)
        {
            add();
        }

        private void Button5_Click(object sender, EventArgs e)
        {
            add();
        }

        private void Button6_Click(object sender, EventArgs e)
        {
            add();
        }

        private void Button7_Click(object sender, EventArgs e)
        {
            add();
        }

        private void Button8_Click(object sender, EventArgs e)
        {
            add();
        }

        private void Button9_Click(object sender, EventArgs e)
        {
            add();
        }

        private void Button10_Click(object sender, EventArgs e)
        {
            add();
        }

        private void Button11_Click(object sender, EventArgs e)
        {
            add();
        }

        private void Button12_Click(object sender, EventArgs e)
        {
            add();
        }

        private void Button13_Click(object sender, EventArgs e)
        {
            add();
        }

        private void Button14_Click(object sender, EventArgs e)
        {
            add();
        }

        private void Button15_Click(object sender, EventArgs e)
        {
            bonus();
        }

        private void LinkLabel1_LinkClicked(object sender, LinkLabelLinkClickedEventArgs e)
        {
            // Process.Start hands the address to the system, which opens it with its default
            // handler.
            System.Diagnostics.Process.Start("http://www.da-532.example");
        }

        private void Button16_Click(object sender, EventArgs e)
        {
            // "0" matches Label6's designer start value, so later adds count from zero again.
            Label6.Text = Conversions.ToString(0);
        }

        private void Button17_Click(object sender, EventArgs e)
        {
            // Shows the about form instance held by My.MyProject.Forms rather than creating a new
            // one.
            My.MyProject.Forms.about.Show();
        }

        private void Button18_Click(object sender, EventArgs e)
        {
            System.Diagnostics.Process.Start("http://www.scammer.info");
        }
    }
}
