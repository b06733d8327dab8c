// Stand-in for the DevExpress controls (which can't be had): the shared DefaultBoolean value and the
// small list type the designers fill with AddRange.
using System.Collections.ObjectModel;

namespace DevExpress.Utils
{
    public enum DefaultBoolean
    {
        Default,
        True,
        False
    }

    // A list the designers fill with Add/AddRange; Changed tells the owner to show the new content.
    public class ItemList<T> : Collection<T>
    {
        internal System.Action Changed;

        public void AddRange(T[] items)
        {
            foreach (T item in items)
                Add(item);
        }

        protected override void InsertItem(int index, T item)
        {
            base.InsertItem(index, item);
            Changed?.Invoke();
        }

        protected override void RemoveItem(int index)
        {
            base.RemoveItem(index);
            Changed?.Invoke();
        }

        protected override void ClearItems()
        {
            base.ClearItems();
            Changed?.Invoke();
        }
    }
}
