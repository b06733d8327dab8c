// Stand-in for the DMS COM library WINDREAMLib, for runs and tests without the DMS: the types and
// members the program calls, working on the file store of DmsStore.cs. Written from the callers
// (002_CALDATOR/src/ClassWindream_allgemein.vb, classPMWindream.vb and the validator).
using System;
using System.Collections;
using System.Collections.Generic;
using System.Runtime.InteropServices;

namespace WINDREAMLib
{
    /// <summary>
    /// The kinds of DMS objects a session is asked for. Only WMEntityDocument (1) and the object
    /// type entity (10) have values given by the program (classPMWindream.vb:14-15); the others
    /// are this stand-in's own. Attribs and Attribute are two names the program uses for the index
    /// entity.
    /// </summary>
    public enum WMEntity
    {
        WMEntityDocument = 1,
        WMEntityDocTypes = 1,
        WMEntityAttribs = 3,
        WMEntityAttribute = 3,
        WMEntityValueLists = 4,
        WMEntityObjectTypes = 10,
    }

    /// <summary>Events a session can raise; the stand-in raises none.</summary>
    public enum WMCOMEvent
    {
        WMCOMEvtNone = 0,
    }

    /// <summary>
    /// Index type codes the form designer compares with dwAttrType: the date (5) and time-stamp (7)
    /// codes of the WMObjectVariableValueType constants in classPMWindream.vb.
    /// </summary>
    public enum WMIX_DATATYPE
    {
        WMIX_DATE = 5,
        WMIX_DATETIME = 7,
    }

    /// <summary>A list of DMS objects: countable, 0-based Item and enumerable.</summary>
    public class WMObjects : IEnumerable
    {
        private readonly List<WMObject> _items;

        internal WMObjects(List<WMObject> items)
        {
            _items = items;
        }

        public int Count
        {
            get { return _items.Count; }
        }

        public WMObject Item(int index)
        {
            return _items[index];
        }

        public IEnumerator GetEnumerator()
        {
            return _items.GetEnumerator();
        }
    }

    /// <summary>A named relation of a DMS object to other objects.</summary>
    public interface WMObjectRelation
    {
        int Count { get; }
        WMObject Item(int index);
    }

    /// <summary>The class behind every relation a WMObject hands out.</summary>
    public class WMObjectRelationClass : WMObjectRelation
    {
        private readonly List<WMObject> _items;

        internal WMObjectRelationClass(List<WMObject> items)
        {
            _items = items;
        }

        public int Count
        {
            get { return _items.Count; }
        }

        public WMObject Item(int index)
        {
            return _items[index];
        }
    }

    /// <summary>
    /// One DMS object: an object type, a type attribute (an object type's link to an index), an
    /// index, a choice list or a document. Documents read their values from the store, take new
    /// values with SetVariableValue and write the changed ones back on Save.
    /// </summary>
    public class WMObject
    {
        internal enum Kind { ObjectType, TypeAttribute, Index, ChoiceList, Document }

        private readonly Kind _kind;
        private readonly DmsStore _store;
        private readonly DmsStore.ObjectTypeDef _objectType;
        private readonly DmsStore.IndexDef _index;
        private readonly string _name;

        // Documents only: the file, its store key and its values (one text per value, several for
        // a vector) as read or set; _changed names the values Save writes.
        private readonly string _file;
        private readonly string _key;
        private readonly Dictionary<string, List<string>> _values;
        private readonly HashSet<string> _changed = new HashSet<string>(StringComparer.OrdinalIgnoreCase);
        private bool _ownsLock;

        // Locks hold for every session of the process, as the server's locks hold for all clients.
        private static readonly HashSet<string> LockedDocuments = new HashSet<string>(StringComparer.OrdinalIgnoreCase);

        private WMObject(Kind kind, DmsStore store, string name, DmsStore.ObjectTypeDef objectType, DmsStore.IndexDef index)
        {
            _kind = kind;
            _store = store;
            _name = name;
            _objectType = objectType;
            _index = index;
        }

        private WMObject(DmsStore store, string file, string key, DmsStore.ObjectTypeDef objectType, Dictionary<string, List<string>> values)
            : this(Kind.Document, store, System.IO.Path.GetFileName(file), objectType, null)
        {
            _file = file;
            _key = key;
            _values = values;
        }

        internal static WMObject ForObjectType(DmsStore store, DmsStore.ObjectTypeDef type)
        {
            return new WMObject(Kind.ObjectType, store, type.Name, type, null);
        }

        internal static WMObject ForIndex(DmsStore store, DmsStore.IndexDef index)
        {
            return new WMObject(Kind.Index, store, index.Name, null, index);
        }

        internal static WMObject ForChoiceList(DmsStore store, string name)
        {
            return new WMObject(Kind.ChoiceList, store, name, null, null);
        }

        internal static WMObject ForDocument(DmsStore store, string file)
        {
            string key = store.KeyOf(file);
            string typeName;
            Dictionary<string, List<string>> values = store.ReadDocument(key, out typeName);
            DmsStore.ObjectTypeDef type = typeName == null ? store.ObjectTypes[0] : store.FindObjectType(typeName);
            if (type == null)
                throw new COMException("Object type '" + typeName + "' of document '" + file + "' not found!");
            return new WMObject(store, file, key, type, values);
        }

        /// <summary>The object's name; a document's is its file name.</summary>
        public string aName
        {
            get { return _name; }
        }

        /// <summary>True while any object of this process holds the document's lock.</summary>
        public bool aLocked
        {
            get
            {
                lock (LockedDocuments)
                    return _kind == Kind.Document && LockedDocuments.Contains(_key);
            }
        }

        public void @lock()
        {
            RequireDocument();
            lock (LockedDocuments)
            {
                if (_ownsLock)
                    return;
                if (LockedDocuments.Contains(_key))
                    throw new COMException("Document '" + _name + "' is locked!");
                LockedDocuments.Add(_key);
                _ownsLock = true;
            }
        }

        /// <summary>Releases this object's lock; without one it does nothing.</summary>
        public void unlock()
        {
            RequireDocument();
            lock (LockedDocuments)
            {
                if (!_ownsLock)
                    return;
                LockedDocuments.Remove(_key);
                _ownsLock = false;
            }
        }

        /// <summary>Writes the values set since the last Save to the store.</summary>
        public void Save()
        {
            RequireDocument();
            if (_changed.Count == 0)
                return;
            var changed = new Dictionary<string, List<string>>(StringComparer.OrdinalIgnoreCase);
            foreach (string name in _changed)
            {
                List<string> texts;
                _values.TryGetValue(name, out texts);
                changed[name] = texts;
            }
            _store.WriteDocument(_key, _objectType.Name, changed);
            _changed.Clear();
        }

        public void SetVariableValue(string name, object value)
        {
            RequireDocument();
            DmsStore.IndexDef index = _objectType.FindIndex(name);
            if (index == null)
            {
                if (DocumentSystemValue(name) != null)
                    throw new COMException("Variable: " + name + " is read-only!");
                throw new COMException("Variable: " + name + " not found!");
            }
            List<string> texts = DmsStore.ToTexts(index, value);
            if (texts == null)
                _values.Remove(index.Name);
            else
                _values[index.Name] = texts;
            _changed.Add(index.Name);
        }

        /// <summary>
        /// A document returns its index values typed by the index (an object[] for a vector,
        /// Nothing when empty) and the creation date and time of its file; an index returns its
        /// type code (dwAttrType) and its choice list's entries (vItems); a choice list its entries.
        /// </summary>
        public object GetVariableValue(string name)
        {
            switch (_kind)
            {
                case Kind.Document:
                    DmsStore.IndexDef index = _objectType.FindIndex(name);
                    if (index != null)
                    {
                        List<string> texts;
                        return _values.TryGetValue(index.Name, out texts) ? DmsStore.FromTexts(index, texts) : null;
                    }
                    object systemValue = DocumentSystemValue(name);
                    if (systemValue != null)
                        return systemValue;
                    break;
                case Kind.Index:
                    if (string.Equals(name, "dwAttrType", StringComparison.OrdinalIgnoreCase))
                        return _index.Type;
                    if (string.Equals(name, "vItems", StringComparison.OrdinalIgnoreCase))
                        return _index.ChoiceList == null ? new object[0] : _store.ChoiceListItems(_index.ChoiceList);
                    break;
                case Kind.ChoiceList:
                    if (string.Equals(name, "vItems", StringComparison.OrdinalIgnoreCase))
                        return _store.ChoiceListItems(_name);
                    break;
            }
            throw new COMException("Variable: " + name + " not found!");
        }

        /// <summary>
        /// An object type's "TypeAttributes" relation lists one type attribute per index; a type
        /// attribute's "Attribute" relation holds that index.
        /// </summary>
        public WMObjectRelation GetWMObjectRelationByName(string name)
        {
            var items = new List<WMObject>();
            if (_kind == Kind.ObjectType && string.Equals(name, "TypeAttributes", StringComparison.OrdinalIgnoreCase))
            {
                foreach (DmsStore.IndexDef index in _objectType.Indices)
                    items.Add(new WMObject(Kind.TypeAttribute, _store, index.Name, _objectType, index));
            }
            else if (_kind == Kind.TypeAttribute && string.Equals(name, "Attribute", StringComparison.OrdinalIgnoreCase))
            {
                items.Add(ForIndex(_store, _index));
            }
            else
            {
                throw new COMException("Relation: " + name + " not found!");
            }
            return new WMObjectRelationClass(items);
        }

        // "DMS erstellt" is the date, "DMS erstellt (Zeit)" the date and time the document's file
        // was created (the earlier of its creation and last write time); the English names alike.
        private object DocumentSystemValue(string name)
        {
            bool date = string.Equals(name, "DMS erstellt", StringComparison.OrdinalIgnoreCase) || string.Equals(name, "DMS Created", StringComparison.OrdinalIgnoreCase);
            bool time = string.Equals(name, "DMS erstellt (Zeit)", StringComparison.OrdinalIgnoreCase) || string.Equals(name, "DMS Created Time", StringComparison.OrdinalIgnoreCase);
            if (!date && !time)
                return null;
            DateTime created = System.IO.File.GetCreationTime(_file);
            DateTime written = System.IO.File.GetLastWriteTime(_file);
            DateTime value = created < written ? created : written;
            value = new DateTime(value.Year, value.Month, value.Day, value.Hour, value.Minute, value.Second);
            return date ? value.Date : value;
        }

        private void RequireDocument()
        {
            if (_kind != Kind.Document)
                throw new NotSupportedException("Only documents can be locked, changed and saved.");
        }
    }
}
