using System;

namespace BrabeVia.Wizard
{
    /// <summary>
    /// Arguments for the advanced-options click; no handler reads more than the event itself.
    /// </summary>
    public class AdvancedClickEventArgs : EventArgs
    {
    }
}
