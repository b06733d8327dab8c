// Stand-in for the DMS COM library WMOBRWSLib (the server browser), for runs and tests without the
// DMS. The server is this machine: the store named by DMS_STORE (DmsStore.cs).
using System;

namespace WMOBRWSLib
{
    public class ServerBrowser
    {
        /// <summary>The name of the server sessions are created on: this machine's.</summary>
        public string GetCurrentServer()
        {
            return Environment.MachineName;
        }
    }
}
