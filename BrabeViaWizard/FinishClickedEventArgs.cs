using System;

namespace BrabeVia.Wizard
{
    /// <summary>
    /// Arguments for the finish click, raised before the form closes; no handler reads more than the event itself.
    /// </summary>
    public class FinishClickedEventArgs : EventArgs
    {
    }
}
