/*
 * Declares the handler signature: a sender plus BeforeActivePageChangedEventArgs, returning
 * nothing.
 */
namespace BrabeVia.Wizard
{
    public delegate void BeforeActivePageChangedHandler(object sender,
        BeforeActivePageChangedEventArgs e);
}
