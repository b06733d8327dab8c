// Stand-in for the DMS session and connect COM classes (ProgIds Windream.WMSession and
// Windream.WMConnect), for runs and tests without the DMS. The program creates them late-bound
// with CreateObject (ClassWindream_allgemein.Init); under Mono CreateObject finds the class by its
// ProgId attribute. A session works on the store named by DMS_STORE (DmsStore.cs).
using System;
using System.Runtime.InteropServices;

namespace WINDREAMLib
{
    [ProgId("Windream.WMSession")]
    public class WMSession
    {
        internal DmsStore Store;

        /// <summary>True once a connect object has logged the session in.</summary>
        public bool aLoggedin { get; internal set; }

        /// <summary>"WindreamVersion" gives the version in the store's types.xml.</summary>
        public string GetSystemInfo(string name)
        {
            RequireLogin();
            if (string.Equals(name, "WindreamVersion", StringComparison.OrdinalIgnoreCase))
                return Store.Version;
            throw new COMException("System info: " + name + " not found!");
        }

        /// <summary>The stand-in raises no events, so there is nothing to switch.</summary>
        public void SwitchEvents(WMCOMEvent events, bool on)
        {
            RequireLogin();
        }

        /// <summary>The document object types of the store.</summary>
        public WMObjects GetWMObjectTypes(WMEntity entity)
        {
            RequireLogin();
            if (entity != WMEntity.WMEntityDocTypes && entity != WMEntity.WMEntityObjectTypes)
                throw new NotSupportedException("The stand-in has only document object types.");
            return new WMObjects(Store.ObjectTypes.ConvertAll(t => WMObject.ForObjectType(Store, t)));
        }

        /// <summary>
        /// An object type or an index by name (an unknown name throws), or a choice list (Nothing
        /// when unknown).
        /// </summary>
        public WMObject GetWMObjectByName(WMEntity entity, string name)
        {
            RequireLogin();
            switch (entity)
            {
                case WMEntity.WMEntityObjectTypes:
                    DmsStore.ObjectTypeDef type = Store.FindObjectType(name);
                    if (type == null)
                        throw new COMException("Object type: " + name + " not found!");
                    return WMObject.ForObjectType(Store, type);
                case WMEntity.WMEntityAttribs:
                    DmsStore.IndexDef index = Store.FindIndex(name);
                    if (index == null)
                        throw new COMException("Variable: " + name + " not found!");
                    return WMObject.ForIndex(Store, index);
                case WMEntity.WMEntityValueLists:
                    return Store.HasChoiceList(name) ? WMObject.ForChoiceList(Store, name) : null;
                default:
                    throw new NotSupportedException("Entity " + entity + " is not found by name in the stand-in.");
            }
        }

        /// <summary>The document stored as the file at the path (backslashes allowed).</summary>
        public WMObject GetWMObjectByPath(WMEntity entity, string path)
        {
            RequireLogin();
            if (entity != WMEntity.WMEntityDocument)
                throw new NotSupportedException("The stand-in finds only documents by path.");
            string file = DmsStore.FindFile(path);
            if (file == null)
                throw new COMException("Document: " + path + " not found!");
            return WMObject.ForDocument(Store, file);
        }

        private void RequireLogin()
        {
            if (!aLoggedin)
                throw new COMException("The session is not logged in.");
        }
    }

    [ProgId("Windream.WMConnect")]
    public class WMConnect
    {
        // HRESULT of a login refused because the server's version is below MinReqVersion.
        private const int VersionInsufficient = unchecked((int)0x80040207);

        public int ModuleID { get; set; }

        public string MinReqVersion { get; set; }

        /// <summary>
        /// Logs the session in when the store named by DMS_STORE can be read; otherwise the session
        /// stays logged out. A store version below MinReqVersion is refused.
        /// </summary>
        public void LoginSession(object session)
        {
            var wmSession = (WMSession)session;
            DmsStore store = DmsStore.Open();
            if (store == null)
                return;
            if (!string.IsNullOrEmpty(MinReqVersion) && ParseVersion(store.Version) < ParseVersion(MinReqVersion))
                throw new COMException("Version " + store.Version + " is below the required version " + MinReqVersion + ".", VersionInsufficient);
            wmSession.Store = store;
            wmSession.aLoggedin = true;
        }

        private static Version ParseVersion(string text)
        {
            Version version;
            return Version.TryParse(text.Contains(".") ? text : text + ".0", out version) ? version : new Version(0, 0);
        }
    }
}
