/*
 * xUnit tests that drive a Windows Forms wizard by clicking its buttons, found by name, and check
 * which page is visible, which page the close events offer, and the order of the page show events.
 * Each test gets a new instance, so the form, the three pages and the event log start fresh every
 * time. Handlers are attached before the form is shown, and each test closes or disposes the form
 * at its end.
 */
using System.Collections.Generic;
using System.Windows.Forms;
using BrabeVia.Wizard;
using Xunit;

namespace BrabeViaWizard.Tests
{
    public class WizardTests
    {
        private readonly Form form = new Form();
        private readonly Wizard wizard = new Wizard();
        private readonly WizardPage first = new WizardPage { HelpTopic = "first.htm" };
        private readonly WizardPage second = new WizardPage();
        private readonly WizardPage last = new WizardPage();
        private readonly List<string> log = new List<string>();

        public WizardTests()
        {
            // The order given here is the page order that next and back walk through.
            wizard.Pages.AddRange(new[] { first, second, last });
            form.Controls.Add(wizard);
            foreach (var page in new[] { first, second, last })
            {
                // Each page's handlers capture its own name so log entries show which page was
                // entered and from which direction.
                string name = page == first ? "first" : page == second ? "second" : "last";
                page.ShowFromNext += (s, e) => log.Add("next to " + name);
                page.ShowFromBack += (s, e) => log.Add("back to " + name);
            }
        }

        /// <summary>
        /// Searches all nested controls for a control with this name; indexing the result throws if
        /// the wizard has no such button.
        /// </summary>
        private void Click(string button) => ((Button)wizard.Controls.Find(button, true)[0]).PerformClick();

        [Fact]
        public void NextOffersTheFollowingPageAndShowsIt()
        {
            WizardPage offered = null;
            // Before any handler changes it, e.Page holds the page the wizard plans to move to,
            // here the second.
            first.CloseFromNext += (s, e) => offered = e.Page;
            form.Show();
            Assert.True(first.Visible);

            Click("next");

            Assert.Same(second, offered);
            Assert.True(second.Visible);
            Assert.False(first.Visible);
            // Showing the first page when the form opens adds no log entry; only the move to the
            // second page does.
            Assert.Equal(new[] { "next to second" }, log);
            form.Close();
        }

        [Fact]
        public void CloseFromNextRedirectsOrKeepsThePage()
        {
            bool valid = false, finished = false;
            // Naming the current page keeps the wizard where it is, so the first click changes
            // nothing and logs nothing.
            first.CloseFromNext += (s, e) => e.Page = valid ? last : first;
            // On the last page, replacing e.Page with the last page blocks finishing; leaving
            // e.Page unchanged lets the wizard finish.
            last.CloseFromNext += (s, e) => e.Page = valid ? e.Page : last;
            wizard.FinishClicked += (s, e) => finished = true;
            form.Show();

            Click("next");
            Assert.True(first.Visible);
            Assert.Empty(log);

            valid = true;
            // The redirect skips the second page entirely, so it is never shown or logged.
            Click("next");
            Assert.True(last.Visible);
            Assert.False(second.Visible);
            Assert.Equal(new[] { "next to last" }, log);

            valid = false;
            Click("next");
            Assert.True(last.Visible);
            Assert.False(finished);
            valid = true;
            Click("next");
            Assert.True(finished);
            form.Close();
        }

        [Fact]
        public void BackOffersThePreviousPageAndMayRedirect()
        {
            WizardPage offered = null;
            second.CloseFromBack += (s, e) => offered = e.Page;
            // Going back from the last page jumps straight to the first, skipping the second.
            last.CloseFromBack += (s, e) => e.Page = first;
            form.Show();
            Click("next");
            Click("next");

            Click("back");
            Assert.True(first.Visible);
            Click("next");
            Click("back");

            // The offered page is recorded on the second trip back, from the second page, where
            // the planned target is the first page.
            Assert.Same(first, offered);
            Assert.Equal(new[] { "next to second", "next to last", "back to first", "next to second", "back to first" }, log);
            form.Close();
        }

        [Fact]
        public void HelpReportsTheCurrentPage()
        {
            WizardPage page = null;
            wizard.HelpClick += (s, e) => page = e.Page;
            form.Show();

            Click("help");

            Assert.Equal("first.htm", page.HelpTopic);
            form.Close();
        }

        [Theory]
        [InlineData(new[] { "next", "next", "next" }, DialogResult.OK)]
        [InlineData(new[] { "next", "cancel" }, DialogResult.Cancel)]
        public void FinishOnTheLastPageClosesWithOkAndCancelWithCancel(string[] clicks, DialogResult expected)
        {
            bool finished = false;
            // Abort is a marker value, so the check below proves the loop really read
            // DialogResult.
            DialogResult beforeLastClick = DialogResult.Abort;
            wizard.FinishClicked += (s, e) => finished = true;
            form.Shown += (s, e) =>
            {
                foreach (string button in clicks)
                {
                    // After the loop this holds the value seen just before the final click, so
                    // None means the dialog did not close any earlier.
                    beforeLastClick = form.DialogResult;
                    Click(button);
                }
                // If no click closed the dialog, setting a result ends the modal loop so
                // ShowDialog returns instead of blocking the test.
                if (form.DialogResult == DialogResult.None)
                {
                    form.DialogResult = DialogResult.Abort;
                }
            };

            Assert.Equal(expected, form.ShowDialog());
            Assert.Equal(DialogResult.None, beforeLastClick);
            Assert.Equal(expected == DialogResult.OK, finished);
            // Forms shown with ShowDialog are not disposed when they close, so the test disposes
            // it.
            form.Dispose();
        }
    }
}
