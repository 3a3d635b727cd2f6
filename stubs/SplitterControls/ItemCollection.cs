// Stand-in for the control library's item lists (see README.md): the items are the owner's
// child controls, in order, so markup and code-behind change the same list.
using System.Collections;
using System.Web.UI;

namespace Telerik.WebControls
{
    public class ItemCollection<T> : IEnumerable where T : Control
    {
        private readonly ControlCollection controls;

        internal ItemCollection(ControlCollection controls)
        {
            this.controls = controls;
        }

        public void Add(T item)
        {
            controls.Add(item);
        }

        public void Insert(int index, T item)
        {
            controls.AddAt(index, item);
        }

        public void RemoveAt(int index)
        {
            controls.RemoveAt(index);
        }

        public IEnumerator GetEnumerator()
        {
            return controls.GetEnumerator();
        }
    }
}
