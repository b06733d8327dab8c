// Stand-in for System.DirectoryServices.AccountManagement (no domain here, and Mono has no implementation of it):
// a user of the data file. Without a name of its own a user is named by given name and surname.
namespace System.DirectoryServices.AccountManagement
{
    public class UserPrincipal : Principal
    {
        internal UserPrincipal(PrincipalContext context, string name, string samAccountName, string givenName, string surname, string emailAddress)
            : base(context, string.IsNullOrEmpty(name) ? (givenName + " " + surname).Trim() : name, samAccountName)
        {
            GivenName = givenName;
            Surname = surname;
            EmailAddress = emailAddress;
        }

        public string GivenName { get; }

        public string Surname { get; }

        public string EmailAddress { get; }
    }
}
