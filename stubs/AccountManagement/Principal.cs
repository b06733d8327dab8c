// Stand-in for System.DirectoryServices.AccountManagement (no domain here, and Mono has no implementation of it):
// what users and groups share. A principal is shown by its name.
namespace System.DirectoryServices.AccountManagement
{
    public abstract class Principal : IDisposable
    {
        internal Principal(PrincipalContext context, string name, string samAccountName)
        {
            Context = context;
            Name = name;
            SamAccountName = samAccountName;
        }

        internal PrincipalContext Context { get; }

        public string Name { get; }

        public string SamAccountName { get; }

        public override string ToString()
        {
            return Name;
        }

        // Holds no handle.
        public void Dispose()
        {
        }
    }
}
