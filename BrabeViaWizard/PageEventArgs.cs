using System;

namespace BrabeVia.Wizard
{
    /// <summary>
    /// Arguments for leaving a step: Page is the step the wizard goes to next; a handler may
    /// point it at another step, or at the current one to stay on it. Leaving the last step by
    /// Next, Page is null, and the wizard finishes unless a handler points it at that step.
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
