using System;

namespace BrabeVia.Wizard
{
    /// <summary>
    /// Arguments for leaving a step: Page is the step the wizard goes to next; a handler may
    /// point it at another step, or at the current one to stay on it.
    /// </summary>
    public class PageEventArgs : EventArgs
    {
        public PageEventArgs(WizardPage page)
        {
            Page = page;
        }

        public WizardPage Page { get; set; }
    }
}
