// Stand-in for System.DirectoryServices.AccountManagement (no domain here, and Mono has no implementation of it):
// a search for every principal of the query filter's kind (users or groups) in the filter's context.
using System.Linq;

namespace System.DirectoryServices.AccountManagement
{
    public class PrincipalSearcher : IDisposable
    {
        private readonly Principal queryFilter;

        public PrincipalSearcher(Principal queryFilter)
        {
            if (queryFilter == null)
            {
                throw new ArgumentNullException(nameof(queryFilter));
            }
            this.queryFilter = queryFilter;
        }

        public PrincipalSearchResult<Principal> FindAll()
        {
            return new PrincipalSearchResult<Principal>(queryFilter.Context.Principals.Where(p => p.GetType() == queryFilter.GetType()).ToList());
        }

        // Holds no handle.
        public void Dispose()
        {
        }
    }
}
