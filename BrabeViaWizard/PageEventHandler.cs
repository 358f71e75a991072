/*
 * Declares the handler signature: a sender plus PageEventArgs, returning nothing.
 */
namespace BrabeVia.Wizard
{
    public delegate void PageEventHandler(object sender, PageEventArgs e);
}
