// Stand-in for System.DirectoryServices.AccountManagement (no domain here, and Mono has no implementation of it):
// the principals a search or GetMembers found, in the data file's order.
using System.Collections;
using System.Collections.Generic;

namespace System.DirectoryServices.AccountManagement
{
    public class PrincipalSearchResult<T> : IEnumerable<T>, IDisposable
    {
        private readonly List<T> items;

        internal PrincipalSearchResult(List<T> items)
        {
            this.items = items;
        }

        public IEnumerator<T> GetEnumerator()
        {
            return items.GetEnumerator();
        }

        IEnumerator IEnumerable.GetEnumerator()
        {
            return GetEnumerator();
        }

        // Holds no handle.
        public void Dispose()
        {
        }
    }
}
