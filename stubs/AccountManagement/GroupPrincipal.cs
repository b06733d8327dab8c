// Stand-in for System.DirectoryServices.AccountManagement (no domain here, and Mono has no implementation of it):
// a group of the data file and its members. New GroupPrincipal(context) is the query filter of a search for groups.
using System.Collections.Generic;

namespace System.DirectoryServices.AccountManagement
{
    public class GroupPrincipal : Principal
    {
        private readonly List<string> memberNames = new List<string>();

        public GroupPrincipal(PrincipalContext context)
            : base(context, null, null)
        {
        }

        internal GroupPrincipal(PrincipalContext context, string name, IEnumerable<string> members)
            : base(context, name, name)
        {
            memberNames.AddRange(members);
        }

        // Nothing when the context holds no group of that name.
        public static GroupPrincipal FindByIdentity(PrincipalContext context, string identityValue)
        {
            return context.Find(identityValue) as GroupPrincipal;
        }

        // recursive: the members of nested groups in place of the groups themselves, each principal once.
        public PrincipalSearchResult<Principal> GetMembers(bool recursive)
        {
            List<Principal> members = new List<Principal>();
            CollectMembers(recursive, members, new HashSet<GroupPrincipal> { this });
            return new PrincipalSearchResult<Principal>(members);
        }

        private void CollectMembers(bool recursive, List<Principal> members, HashSet<GroupPrincipal> visited)
        {
            foreach (string memberName in memberNames)
            {
                Principal member = Context.Find(memberName);
                if (member == null)
                {
                    throw new InvalidOperationException("The directory stand-in's group '" + Name + "' names an unknown member: " + memberName);
                }

                GroupPrincipal group = member as GroupPrincipal;
                if (recursive && group != null)
                {
                    if (visited.Add(group))
                    {
                        group.CollectMembers(true, members, visited);
                    }
                }
                else if (!members.Contains(member))
                {
                    members.Add(member);
                }
            }
        }
    }
}
