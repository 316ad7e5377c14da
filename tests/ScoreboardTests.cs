/*
 * Drives the ScammerScoreboard Form1 by clicking buttons by caption and reading the score from
 * Label6, with a new shown form per test and Dispose closing it plus any about windows. It also
 * supplies the Click and IconBytes helpers that OlderVersionTests uses, and turns off parallel
 * test runs, which keeps one test's windows out of another's OpenForms checks.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using ScammerScoreboard;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace Tests
{
    // The main program: its Form1, shown as Program starts it.
    public class ScoreboardTests : IDisposable
    {
        /// <summary>
        /// Fourteen captions at ten points each, so clicking all of them once gives 14 × 10 = 140.
        /// </summary>
        private static readonly string[] Phrases =
        {
            "Fake name", "Win + R", "Scammer Language", "Tree", "Netstat", "Event Viewer", "IPconfig",
            "MSconfig", "Action Center", "MSinfo32", "Hackers", "One Time Charge", "Drivers", "Insult",
        };

        private readonly Form1 form = new Form1();

        public ScoreboardTests()
        {
            form.Show();
        }

        public void Dispose()
        {
            foreach (var open in Application.OpenForms.OfType<about>().ToList())
            {
                open.Close();
            }
            form.Close();
        }

        internal static void Click(Control form, string text)
        {
            // Single throws if no button or more than one has the caption, so a renamed or
            // duplicated button fails the test.
            form.Controls.OfType<Button>().Single(b => b.Text == text).PerformClick();
        }

        internal static byte[] IconBytes(object icon)
        {
            // Icon.Save writes the icon into the memory stream, and ToArray returns its bytes for
            // comparison.
            var stream = new MemoryStream();
            ((Icon)icon).Save(stream);
            return stream.ToArray();
        }

        private string Score => form.Controls["Label6"].Text;

        [Fact]
        public void StartShowsIconAndBackgroundImage()
        {
            Assert.Equal(IconBytes(new ComponentResourceManager(typeof(Form1)).GetObject("$this.Icon")), IconBytes(form.Icon));
            Assert.NotNull(form.BackgroundImage);
            Assert.Equal("0", Score);
        }

        [Fact]
        public void EachPhraseButtonAddsTen()
        {
            foreach (var phrase in Phrases)
            {
                Click(form, phrase);
            }
            Assert.Equal("140", Score);
        }

        [Fact]
        public void BonusAddsFive()
        {
            Click(form, "Add Bonus Bullsh*t");
            Assert.Equal("5", Score);
        }

        [Fact]
        public void ResetPutsScoreBackToZero()
        {
            Click(form, "Fake name");
            Click(form, "Reset");
            Assert.Equal("0", Score);
        }

        [Fact]
        public void AboutOpensAgainAfterItWasClosed()
        {
            Click(form, "About");
            var first = Application.OpenForms.OfType<about>().Single();
            Assert.True(first.Visible);
            first.Close();

            Click(form, "About");
            var second = Application.OpenForms.OfType<about>().Single();
            Assert.True(second.Visible);
            // NotSame shows the second click built a new about window instead of returning the
            // closed, disposed one.
            Assert.NotSame(first, second);
        }
    }
}
