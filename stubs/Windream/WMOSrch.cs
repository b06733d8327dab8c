// Stand-in for the DMS search COM classes (ProgIds WMOSrch.WMOSearchController,
// WMOSrch.WMQuickSearch, WMOSrch.WMIndexSearch and WMOSrch.WMObjectTypeSearch), for runs and tests
// without the DMS. They implement the BrabeVik interfaces (003_BrabeVik) with the members
// classPMWindream.GetSearchDocuments calls; the others throw NotSupportedException. A saved search
// is this stand-in's own XML file (README.md), run against the store of the search's session.
using System;
using System.Collections.Generic;
using System.IO;
using System.Runtime.InteropServices;
using System.Xml;
using BrabeVik;
using WINDREAMLib;

namespace WMOSrch
{
    /// <summary>A saved search file: its target search class, settings and conditions.</summary>
    internal class SearchProfile
    {
        public string TargetProgID;
        public int ExSettings;
        public string ObjectType;
        public string Folder;
        public List<KeyValuePair<string, string>> Conditions = new List<KeyValuePair<string, string>>();

        /// <summary>Reads the file at the path (backslashes and other letter case allowed).</summary>
        public static SearchProfile Load(string path)
        {
            string file = DmsStore.FindFile(path);
            if (file == null)
                throw new COMException("Search profile: " + path + " not found!");
            var doc = new XmlDocument();
            doc.Load(file);
            XmlElement root = doc.DocumentElement;
            if (root.Name != "search")
                throw new COMException("Search profile: " + path + " is no search file!");
            var profile = new SearchProfile
            {
                TargetProgID = root.GetAttribute("target"),
                ExSettings = root.HasAttribute("exsettings") ? int.Parse(root.GetAttribute("exsettings")) : 0,
                ObjectType = root.HasAttribute("objecttype") ? root.GetAttribute("objecttype") : null,
                Folder = root.HasAttribute("folder") ? root.GetAttribute("folder") : null,
            };
            foreach (XmlElement condition in root.SelectNodes("condition"))
                profile.Conditions.Add(new KeyValuePair<string, string>(condition.GetAttribute("index"), condition.GetAttribute("value")));
            return profile;
        }
    }

    [ProgId("WMOSrch.WMOSearchController")]
    public class WMOSearchController : BrabeVik.WMOSearchController
    {
        /// <summary>The ProgId of the search class the last checked profile is made for.</summary>
        public string SearchProfileTargetProgID { get; set; }

        public int SearchProfileExSettings { get; set; }

        public void CheckSearchProfile(string szPath)
        {
            SearchProfile profile = SearchProfile.Load(szPath);
            SearchProfileTargetProgID = profile.TargetProgID;
            SearchProfileExSettings = profile.ExSettings;
        }

        WMColumnHeaders IWMOSearchController.GetColumnHeaders()
        {
            throw new NotSupportedException();
        }

        void IWMOSearchController.AddSettingsSectionToProfile(string szPath)
        {
            throw new NotSupportedException();
        }
    }

    /// <summary>
    /// What the three search classes share: a session, the folder of the profiles, loading a
    /// profile and handing out the search it describes.
    /// </summary>
    public abstract class SearchBase
    {
        private SearchProfile _profile;

        /// <summary>The logged-in session (a WINDREAMLib.WMSession) whose store is searched.</summary>
        public object WMSession { get; set; }

        /// <summary>The folder LoadSearchProfile reads from, with its trailing separator.</summary>
        public string SearchProfilePath { get; set; }

        public void ClearSearch()
        {
            _profile = null;
        }

        public void LoadSearchProfile(string szFileName)
        {
            _profile = SearchProfile.Load((SearchProfilePath ?? "") + szFileName);
        }

        /// <summary>The loaded search, ready to Execute.</summary>
        public object GetSearch()
        {
            if (_profile == null)
                throw new COMException("No search profile loaded!");
            var session = WMSession as WINDREAMLib.WMSession;
            if (session == null || !session.aLoggedin)
                throw new COMException("The search has no logged-in session.");
            return new Search(session.Store, _profile);
        }

        public void SetSearch(object newVal)
        {
            throw new NotSupportedException();
        }

        public WMSearchProfiles GetSearchProfiles(SearchProfile_Format lFormat)
        {
            throw new NotSupportedException();
        }

        public string SaveSearchProfile(string szFileName, SearchProfile_Format lFormat)
        {
            throw new NotSupportedException();
        }

        public void DeleteSearchProfile(string szFileName)
        {
            throw new NotSupportedException();
        }

        public WMListItems GetObjectTypeListItems()
        {
            throw new NotSupportedException();
        }
    }

    /// <summary>A loaded search: Execute finds the store's documents that meet its conditions.</summary>
    public class Search
    {
        private readonly DmsStore _store;
        private readonly SearchProfile _profile;

        internal Search(DmsStore store, SearchProfile profile)
        {
            _store = store;
            _profile = profile;
        }

        /// <summary>
        /// The documents of documents.xml whose file exists, of the profile's object type, inside
        /// its folder, where every condition's index holds the condition's value (for a vector:
        /// one of its values; an empty value matches an empty index).
        /// </summary>
        public WMObjects Execute()
        {
            string folder = _profile.Folder == null ? null : _store.KeyOf(_store.FileOf(_profile.Folder.Replace('\\', '/'))).TrimEnd('/') + "/";
            var found = new List<WMObject>();
            foreach (string key in _store.DocumentKeys())
            {
                string file = _store.FileOf(key);
                if (!File.Exists(file) || (folder != null && !_store.KeyOf(file).StartsWith(folder, StringComparison.OrdinalIgnoreCase)))
                    continue;
                string typeName;
                Dictionary<string, List<string>> values = _store.ReadDocument(key, out typeName);
                if (_profile.ObjectType != null && !string.Equals(typeName ?? _store.ObjectTypes[0].Name, _profile.ObjectType, StringComparison.OrdinalIgnoreCase))
                    continue;
                if (_profile.Conditions.TrueForAll(c => Meets(values, c.Key, c.Value)))
                    found.Add(WMObject.ForDocument(_store, file));
            }
            return new WMObjects(found);
        }

        private bool Meets(Dictionary<string, List<string>> values, string indexName, string value)
        {
            DmsStore.IndexDef index = _store.FindIndex(indexName);
            if (index == null)
                throw new COMException("Variable: " + indexName + " not found!");
            List<string> wanted = DmsStore.ToTexts(index, value);
            List<string> texts;
            values.TryGetValue(index.Name, out texts);
            if (wanted == null)
                return texts == null;
            return texts != null && texts.Exists(t => string.Equals(t, wanted[0], StringComparison.OrdinalIgnoreCase));
        }
    }

    [ProgId("WMOSrch.WMQuickSearch")]
    public class WMQuickSearch : SearchBase, BrabeVik.WMQuickSearch
    {
        WMListItems IWMQuickSearch.GetSearchTextListItems() { throw new NotSupportedException(); }
        WMListItems IWMQuickSearch.GetSearchInListItems() { throw new NotSupportedException(); }
        WMListItems IWMQuickSearch.GetAuthorListItems() { throw new NotSupportedException(); }
        WMListItems IWMQuickSearch.GetTimeColumnListItems() { throw new NotSupportedException(); }
        WMListItems IWMQuickSearch.GetTimeOperatorListItems() { throw new NotSupportedException(); }
        SearchItem_EditTypes IWMQuickSearch.GetTimeOperatorEditType() { throw new NotSupportedException(); }
        SearchItem_EditTypes IWMQuickSearch.GetTimeValueEditType() { throw new NotSupportedException(); }
    }

    [ProgId("WMOSrch.WMIndexSearch")]
    public class WMIndexSearch : SearchBase, BrabeVik.WMIndexSearch
    {
        WMListItems IWMIndexSearch.GetOftenUsedIndexListItems() { throw new NotSupportedException(); }
        WMListItems IWMIndexSearch.GetTypeDependentIndexListItems() { throw new NotSupportedException(); }
        WMListItems IWMIndexSearch.GetAvailableIndexListItems() { throw new NotSupportedException(); }
        WMListItems IWMIndexSearch.GetDateTimeIndexListItems() { throw new NotSupportedException(); }
        WMListItems IWMIndexSearch.GetFulltextIndexListItems() { throw new NotSupportedException(); }
        WMSearchItems IWMIndexSearch.GetSearchItems() { throw new NotSupportedException(); }
    }

    [ProgId("WMOSrch.WMObjectTypeSearch")]
    public class WMObjectTypeSearch : SearchBase, BrabeVik.WMObjectTypeSearch
    {
        WMObjectTypeFields IWMObjectTypeSearch.GetObjectTypeFields() { throw new NotSupportedException(); }
    }
}
