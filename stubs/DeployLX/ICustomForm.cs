// Stands in for the DeployLX licensing library's DeployLX.Licensing.v3.ICustomForm, the interface
// that LansaRix's SubscriptionExtend form implements. It implements no members, so none are here.
namespace DeployLX.Licensing.v3
{
    public interface ICustomForm
    {
    }
}
