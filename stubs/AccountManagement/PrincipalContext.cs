// Stand-in for System.DirectoryServices.AccountManagement (no domain here, and Mono has no implementation of it):
// the context reads its groups and users from a data file: the file named by the environment variable
// AD_DIRECTORY_FILE, else directory.xml beside this assembly.
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Xml.Linq;

namespace System.DirectoryServices.AccountManagement
{
    public class PrincipalContext : IDisposable
    {
        internal const string FileVariable = "AD_DIRECTORY_FILE";
        internal const string DefaultFileName = "directory.xml";

        private readonly List<Principal> principals = new List<Principal>();

        public PrincipalContext(ContextType contextType)
        {
            string file = Environment.GetEnvironmentVariable(FileVariable);
            if (string.IsNullOrEmpty(file))
            {
                // CodeBase: where the assembly was loaded from, also when a test host runs a shadow copy of it
                file = Path.Combine(Path.GetDirectoryName(new Uri(typeof(PrincipalContext).Assembly.CodeBase).LocalPath), DefaultFileName);
            }
            if (!File.Exists(file))
            {
                throw new FileNotFoundException("The directory stand-in has no data file: " + file, file);
            }

            XElement root = XDocument.Load(file).Root;
            foreach (XElement user in root.Elements("user"))
            {
                principals.Add(new UserPrincipal(this,
                    (string)user.Attribute("name"),
                    (string)user.Attribute("samAccountName"),
                    (string)user.Attribute("givenName"),
                    (string)user.Attribute("surname"),
                    (string)user.Attribute("email")));
            }
            foreach (XElement group in root.Elements("group"))
            {
                principals.Add(new GroupPrincipal(this,
                    (string)group.Attribute("name"),
                    group.Elements("member").Select(member => member.Value.Trim())));
            }
        }

        internal IEnumerable<Principal> Principals
        {
            get { return principals; }
        }

        // A member names a user by its SamAccountName or a group by its name.
        internal Principal Find(string identity)
        {
            return principals.FirstOrDefault(p => string.Equals(p.SamAccountName, identity, StringComparison.OrdinalIgnoreCase))
                ?? principals.FirstOrDefault(p => string.Equals(p.Name, identity, StringComparison.OrdinalIgnoreCase));
        }

        // Holds no handle: the data file is read whole when the context is made.
        public void Dispose()
        {
        }
    }
}
