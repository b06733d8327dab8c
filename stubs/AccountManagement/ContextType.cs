// Stand-in for System.DirectoryServices.AccountManagement (no domain here, and Mono has no implementation of it):
// the kind of store a PrincipalContext reads. Every kind reads the same data file.
namespace System.DirectoryServices.AccountManagement
{
    public enum ContextType
    {
        Machine = 0,
        Domain = 1,
        ApplicationDirectory = 2
    }
}
