using System;
using System.Windows.Forms;

namespace BrabeVia.Wizard
{
    /// <summary>
    /// One step of a wizard: a panel holding the step's controls, with events for leaving it
    /// and for showing it, by Next or by Back.
    /// </summary>
    public class WizardPage : Panel
    {
        public WizardPage()
        {
            Dock = DockStyle.Fill;
        }

        public string HelpTopic { get; set; }

        public event PageEventHandler CloseFromNext;
        public event PageEventHandler CloseFromBack;
        public event EventHandler ShowFromNext;
        public event EventHandler ShowFromBack;

        internal void OnCloseFromNext(PageEventArgs e) => CloseFromNext?.Invoke(this, e);
        internal void OnCloseFromBack(PageEventArgs e) => CloseFromBack?.Invoke(this, e);
        internal void OnShowFromNext() => ShowFromNext?.Invoke(this, EventArgs.Empty);
        internal void OnShowFromBack() => ShowFromBack?.Invoke(this, EventArgs.Empty);
    }
}
