/*
 * Exercises the WindowsApplication1 Form1 through its real controls; each test gets a freshly
 * shown form, and Dispose closes it along with any Form2 or About windows opened. Helpers find the
 * Help menu by caption and click its entries; the tests check the icon, Label2 and Label4, and
 * that Help entries open their windows.
 */
using System;
using System.ComponentModel;
using System.Linq;
using System.Windows.Forms;
using WindowsApplication1;
using Xunit;

namespace Tests
{
    // The older version: its Form1, shown as its own Program starts it.
    public class OlderVersionTests : IDisposable
    {
        private readonly Form1 form = new Form1();

        public OlderVersionTests()
        {
            form.Show();
        }

        public void Dispose()
        {
            // ToList copies the matches first, since closing a form removes it from
            // Application.OpenForms and would change the collection mid-loop.
            foreach (var open in Application.OpenForms.Cast<Form>().Where(f => f is Form2 || f is About).ToList())
            {
                open.Close();
            }
            form.Close();
        }

        private ToolStripMenuItem Help => (ToolStripMenuItem)form.MainMenuStrip.Items.Cast<ToolStripItem>().Single(i => i.Text == "Help");

        private void ClickHelp(string text)
        {
            Help.ShowDropDown();
            Help.DropDownItems.Cast<ToolStripItem>().Single(i => i.Text == text).PerformClick();
        }

        [Fact]
        public void StartShowsIconAndHelpMenu()
        {
            // Saved bytes are compared because Icon has no value equality; the expected icon comes
            // from Form1's resources under $this.Icon.
            Assert.Equal(ScoreboardTests.IconBytes(new ComponentResourceManager(typeof(Form1)).GetObject("$this.Icon")), ScoreboardTests.IconBytes(form.Icon));
            Assert.Equal(new[] { "Get scammer numbers", "", "About..." }, Help.DropDownItems.Cast<ToolStripItem>().Select(i => i.Text));
        }

        [Fact]
        public void SirTwiceCountsTwo()
        {
            ScoreboardTests.Click(form, "Sir,");
            ScoreboardTests.Click(form, "Sir,");
            Assert.Equal("2", form.Controls["Label2"].Text);
        }

        [Fact]
        public void EachScoreButtonAddsTen()
        {
            foreach (var button in form.Controls.OfType<Button>().Where(b => b.Text != "Sir,").ToList())
            {
                button.PerformClick();
            }
            // Every button except Sir, is clicked once; 260 fits 26 such buttons at ten points
            // each, and Label2 stays 0 because Sir, was skipped.
            Assert.Equal("260", form.Controls["Label4"].Text);
            Assert.Equal("0", form.Controls["Label2"].Text);
        }

        [Fact]
        public void GetScammerNumbersOpensForm2()
        {
            ClickHelp("Get scammer numbers");
            Assert.True(Application.OpenForms.OfType<Form2>().Single().Visible);
        }

        [Fact]
        public void AboutOpensAgainAfterItWasClosed()
        {
            ClickHelp("About...");
            var first = Application.OpenForms.OfType<About>().Single();
            Assert.True(first.Visible);
            first.Close();

            ClickHelp("About...");
            Assert.True(Application.OpenForms.OfType<About>().Single().Visible);
        }
    }
}
