using System;

namespace BrabeVia.Wizard
{
    /// <summary>
    /// Arguments for a help click: the step that was showing.
    /// </summary>
    public class HelpClickEventArgs : EventArgs
    {
        public HelpClickEventArgs(WizardPage page)
        {
            Page = page;
        }

        public WizardPage Page { get; }
    }
}
