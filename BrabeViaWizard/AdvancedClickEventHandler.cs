/*
 * Declares the handler signature: a sender plus AdvancedClickEventArgs, returning nothing.
 */
namespace BrabeVia.Wizard
{
    public delegate void AdvancedClickEventHandler(object sender, AdvancedClickEventArgs e);
}
