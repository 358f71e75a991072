/*
 * Declares the handler signature: a sender plus HelpClickEventArgs, returning nothing.
 */
namespace BrabeVia.Wizard
{
    public delegate void HelpClickEventHandler(object sender, HelpClickEventArgs e);
}
