using System;

namespace BrabeVia.Wizard
{
    /// <summary>
    /// Arguments for the moment before another step is shown; no handler reads more than the event itself.
    /// </summary>
    public class BeforeActivePageChangedEventArgs : EventArgs
    {
    }
}
