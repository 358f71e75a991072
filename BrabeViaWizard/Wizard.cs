using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace BrabeVia.Wizard
{
    /// <summary>
    /// A wizard that fills its form and shows its steps one at a time, with Back, Next (Finish on
    /// the last step), Cancel and Help buttons, and an Advanced button while anyone listens for it.
    /// </summary>
    public class Wizard : UserControl
    {
        private readonly Button back = new Button { Name = "back", Text = "< Back" };
        private readonly Button next = new Button { Name = "next", Text = "Next >" };
        private readonly Button cancel = new Button { Name = "cancel", Text = "Cancel" };
        private readonly Button help = new Button { Name = "help", Text = "Help" };
        private readonly Button advanced = new Button { Name = "advanced", Text = "Advanced", Visible = false };
        private WizardPage active;
        private AdvancedClickEventHandler advancedClick;

        public Wizard()
        {
            Pages = new PageCollection(this);
            Dock = DockStyle.Fill;
            var bar = new FlowLayoutPanel { Dock = DockStyle.Bottom, Height = 40, FlowDirection = FlowDirection.RightToLeft, Padding = new Padding(4) };
            bar.Controls.AddRange(new Control[] { cancel, next, back, advanced, help });
            Controls.Add(bar);
            back.Click += (s, e) => Step(false);
            next.Click += (s, e) => Step(true);
            cancel.Click += (s, e) => CloseForm(DialogResult.Cancel);
            help.Click += (s, e) => HelpClick?.Invoke(this, new HelpClickEventArgs(active));
            advanced.Click += (s, e) => advancedClick?.Invoke(this, new AdvancedClickEventArgs());
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public PageCollection Pages { get; }

        public event HelpClickEventHandler HelpClick;
        public event FinishClickedHandler FinishClicked;
        public event BeforeActivePageChangedHandler BeforeActivePageChanged;

        public event AdvancedClickEventHandler AdvancedClick
        {
            add { advancedClick += value; advanced.Visible = true; }
            remove { advancedClick -= value; advanced.Visible = advancedClick != null; }
        }

        internal void PageAdded(WizardPage page)
        {
            if (page.Parent != this)
            {
                Controls.Add(page);
            }
            if (active == null)
            {
                ShowPage(page);
            }
            else
            {
                page.Visible = page == active;
                UpdateButtons();
            }
        }

        /// <summary>
        /// Next and Back: the current step's close event may redirect the move through e.Page, or
        /// keep the current step by setting it there; Next on the last step finishes unless the
        /// step's close event keeps it.
        /// </summary>
        private void Step(bool forward)
        {
            int index = Pages.IndexOf(active);
            bool finishing = forward && index == Pages.Count - 1;
            if (!forward && index <= 0)
            {
                return;
            }
            var e = new PageEventArgs(finishing ? null : Pages[forward ? index + 1 : index - 1]);
            if (forward)
            {
                active.OnCloseFromNext(e);
            }
            else
            {
                active.OnCloseFromBack(e);
            }
            if (finishing && e.Page != active)
            {
                FinishClicked?.Invoke(this, new FinishClickedEventArgs());
                CloseForm(DialogResult.OK);
                return;
            }
            if (e.Page == null || e.Page == active)
            {
                return;
            }
            BeforeActivePageChanged?.Invoke(this, new BeforeActivePageChangedEventArgs());
            ShowPage(e.Page);
            if (forward)
            {
                e.Page.OnShowFromNext();
            }
            else
            {
                e.Page.OnShowFromBack();
            }
        }

        private void ShowPage(WizardPage page)
        {
            WizardPage old = active;
            active = page;
            page.Visible = true;
            // At the front, the filled step is laid out after the button bar and takes what is left.
            page.BringToFront();
            if (old != null)
            {
                old.Visible = false;
            }
            UpdateButtons();
        }

        private void UpdateButtons()
        {
            int index = Pages.IndexOf(active);
            back.Enabled = index > 0;
            next.Text = index == Pages.Count - 1 ? "Finish" : "Next >";
        }

        private void CloseForm(DialogResult result)
        {
            Form form = FindForm();
            if (form == null)
            {
                return;
            }
            form.DialogResult = result;
            if (!form.Modal)
            {
                form.Close();
            }
        }
    }
}
