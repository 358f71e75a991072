using System.Collections.ObjectModel;

namespace BrabeVia.Wizard
{
    /// <summary>
    /// The steps of a wizard in order; adding a step places it on the wizard, and the first one
    /// added is shown.
    /// </summary>
    public class PageCollection : Collection<WizardPage>
    {
        private readonly Wizard owner;

        internal PageCollection(Wizard owner)
        {
            this.owner = owner;
        }

        public void AddRange(WizardPage[] pages)
        {
            foreach (WizardPage page in pages)
            {
                Add(page);
            }
        }

        protected override void InsertItem(int index, WizardPage item)
        {
            base.InsertItem(index, item);
            owner.PageAdded(item);
        }
    }
}
