/*
 * Declares the handler signature: a sender plus FinishClickedEventArgs, returning nothing.
 */
namespace BrabeVia.Wizard
{
    public delegate void FinishClickedHandler(object sender, FinishClickedEventArgs e);
}
