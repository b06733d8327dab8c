// Stand-in for the DMS server's data, for runs and tests without the DMS: a folder named by the
// environment variable DMS_STORE holding types.xml (object types, their indices, choice lists)
// and documents.xml (each document's index values, keyed by the document's path). Documents are
// real files on disk; a path inside the store folder is kept relative to it. README.md shows the
// format.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Runtime.InteropServices;
using System.Xml;

namespace WINDREAMLib
{
    internal class DmsStore
    {
        internal class IndexDef
        {
            public string Name;
            public int Type;
            public string ChoiceList;

            /// <summary>The type code without the vector and other flag bits, e.g. 1 for 4097.</summary>
            public int BaseType
            {
                get { return Type & 0xFFF; }
            }

            public bool IsVector
            {
                get { return (Type & 0x1000) != 0; }
            }
        }

        internal class ObjectTypeDef
        {
            public string Name;
            public List<IndexDef> Indices = new List<IndexDef>();

            public IndexDef FindIndex(string name)
            {
                return Indices.Find(i => string.Equals(i.Name, name, StringComparison.OrdinalIgnoreCase));
            }
        }

        // Saves of all sessions of the process go through this lock, one rewrite of documents.xml
        // at a time.
        private static readonly object WriteLock = new object();

        public readonly string Folder;
        public readonly string Version;
        public readonly List<ObjectTypeDef> ObjectTypes = new List<ObjectTypeDef>();
        private readonly Dictionary<string, List<string>> _choiceLists = new Dictionary<string, List<string>>(StringComparer.OrdinalIgnoreCase);

        private DmsStore(string folder)
        {
            Folder = Path.GetFullPath(folder);
            var doc = new XmlDocument();
            doc.Load(Path.Combine(Folder, "types.xml"));
            XmlElement root = doc.DocumentElement;
            Version = root.GetAttribute("version");
            foreach (XmlElement typeNode in root.SelectNodes("objecttype"))
            {
                var type = new ObjectTypeDef { Name = typeNode.GetAttribute("name") };
                foreach (XmlElement indexNode in typeNode.SelectNodes("index"))
                {
                    type.Indices.Add(new IndexDef
                    {
                        Name = indexNode.GetAttribute("name"),
                        Type = int.Parse(indexNode.GetAttribute("type"), CultureInfo.InvariantCulture),
                        ChoiceList = indexNode.HasAttribute("choicelist") ? indexNode.GetAttribute("choicelist") : null,
                    });
                }
                ObjectTypes.Add(type);
            }
            foreach (XmlElement listNode in root.SelectNodes("choicelist"))
            {
                var items = new List<string>();
                foreach (XmlElement item in listNode.SelectNodes("item"))
                    items.Add(item.InnerText);
                _choiceLists[listNode.GetAttribute("name")] = items;
            }
        }

        /// <summary>
        /// The store named by DMS_STORE, or null when the variable is not set or the folder holds
        /// no types.xml (the server cannot be reached).
        /// </summary>
        public static DmsStore Open()
        {
            string folder = Environment.GetEnvironmentVariable("DMS_STORE");
            if (string.IsNullOrEmpty(folder) || !File.Exists(Path.Combine(folder, "types.xml")))
                return null;
            return new DmsStore(folder);
        }

        public ObjectTypeDef FindObjectType(string name)
        {
            return ObjectTypes.Find(t => string.Equals(t.Name, name, StringComparison.OrdinalIgnoreCase));
        }

        /// <summary>An index is known by its name in every object type that has it.</summary>
        public IndexDef FindIndex(string name)
        {
            foreach (ObjectTypeDef type in ObjectTypes)
            {
                IndexDef index = type.FindIndex(name);
                if (index != null)
                    return index;
            }
            return null;
        }

        public bool HasChoiceList(string name)
        {
            return _choiceLists.ContainsKey(name);
        }

        public object[] ChoiceListItems(string name)
        {
            List<string> items;
            if (!_choiceLists.TryGetValue(name, out items))
                throw new COMException("Choice list: " + name + " not found!");
            return items.ConvertAll(i => (object)i).ToArray();
        }

        /// <summary>
        /// Finds a file as Windows would: backslashes are separators and, where the exact name is
        /// missing, a name differing only in case is taken. Returns the full path, or null.
        /// </summary>
        public static string FindFile(string path)
        {
            if (string.IsNullOrEmpty(path))
                return null;
            string full = Path.GetFullPath(path.Replace('\\', '/'));
            if (File.Exists(full))
                return full;
            string found = Path.GetPathRoot(full);
            foreach (string part in full.Substring(found.Length).Split(new[] { '/' }, StringSplitOptions.RemoveEmptyEntries))
            {
                string next = Path.Combine(found, part);
                if (!File.Exists(next) && !Directory.Exists(next))
                {
                    if (!Directory.Exists(found))
                        return null;
                    next = Array.Find(Directory.GetFileSystemEntries(found), e => string.Equals(Path.GetFileName(e), part, StringComparison.OrdinalIgnoreCase));
                    if (next == null)
                        return null;
                }
                found = next;
            }
            return File.Exists(found) ? found : null;
        }

        /// <summary>A document's key: its full path, relative to the store folder when inside it, with '/' separators.</summary>
        public string KeyOf(string file)
        {
            string full = Path.GetFullPath(file);
            string folder = Folder.TrimEnd('/') + "/";
            if (full.StartsWith(folder, StringComparison.OrdinalIgnoreCase))
                return full.Substring(folder.Length);
            return full;
        }

        /// <summary>The full path of a document key.</summary>
        public string FileOf(string key)
        {
            return Path.GetFullPath(Path.Combine(Folder, key));
        }

        private string DocumentsFile
        {
            get { return Path.Combine(Folder, "documents.xml"); }
        }

        private XmlDocument LoadDocuments()
        {
            var doc = new XmlDocument();
            if (File.Exists(DocumentsFile))
                doc.Load(DocumentsFile);
            else
                doc.AppendChild(doc.CreateElement("documents"));
            return doc;
        }

        private static XmlElement FindDocumentNode(XmlDocument doc, string key)
        {
            foreach (XmlElement node in doc.DocumentElement.SelectNodes("document"))
            {
                if (string.Equals(node.GetAttribute("path").Replace('\\', '/'), key, StringComparison.OrdinalIgnoreCase))
                    return node;
            }
            return null;
        }

        /// <summary>The keys of all documents in documents.xml.</summary>
        public List<string> DocumentKeys()
        {
            var keys = new List<string>();
            foreach (XmlElement node in LoadDocuments().DocumentElement.SelectNodes("document"))
                keys.Add(node.GetAttribute("path").Replace('\\', '/'));
            return keys;
        }

        /// <summary>
        /// A document's values by index name (one text each, several for a vector) and its object
        /// type (null when documents.xml does not name one).
        /// </summary>
        public Dictionary<string, List<string>> ReadDocument(string key, out string objectType)
        {
            var values = new Dictionary<string, List<string>>(StringComparer.OrdinalIgnoreCase);
            objectType = null;
            XmlElement node;
            lock (WriteLock)
                node = FindDocumentNode(LoadDocuments(), key);
            if (node == null)
                return values;
            if (node.HasAttribute("objecttype"))
                objectType = node.GetAttribute("objecttype");
            foreach (XmlElement valueNode in node.SelectNodes("value"))
            {
                var texts = new List<string>();
                XmlNodeList items = valueNode.SelectNodes("item");
                if (items.Count == 0)
                    texts.Add(valueNode.InnerText);
                foreach (XmlElement item in items)
                    texts.Add(item.InnerText);
                values[valueNode.GetAttribute("index")] = texts;
            }
            return values;
        }

        /// <summary>Writes the given values of a document (null removes one) and keeps the others.</summary>
        public void WriteDocument(string key, string objectType, Dictionary<string, List<string>> changed)
        {
            lock (WriteLock)
            {
                XmlDocument doc = LoadDocuments();
                XmlElement node = FindDocumentNode(doc, key);
                if (node == null)
                {
                    node = doc.CreateElement("document");
                    node.SetAttribute("path", key);
                    node.SetAttribute("objecttype", objectType);
                    doc.DocumentElement.AppendChild(node);
                }
                foreach (KeyValuePair<string, List<string>> pair in changed)
                {
                    foreach (XmlElement old in node.SelectNodes("value"))
                    {
                        if (string.Equals(old.GetAttribute("index"), pair.Key, StringComparison.OrdinalIgnoreCase))
                            node.RemoveChild(old);
                    }
                    if (pair.Value == null)
                        continue;
                    XmlElement valueNode = doc.CreateElement("value");
                    valueNode.SetAttribute("index", pair.Key);
                    if (FindIndex(pair.Key).IsVector)
                    {
                        foreach (string text in pair.Value)
                            valueNode.AppendChild(doc.CreateElement("item")).InnerText = text;
                    }
                    else
                    {
                        valueNode.InnerText = pair.Value[0];
                    }
                    node.AppendChild(valueNode);
                }
                var settings = new XmlWriterSettings { Indent = true };
                string temp = DocumentsFile + ".tmp";
                using (XmlWriter writer = XmlWriter.Create(temp, settings))
                    doc.Save(writer);
                if (File.Exists(DocumentsFile))
                    File.Delete(DocumentsFile);
                File.Move(temp, DocumentsFile);
            }
        }

        /// <summary>
        /// Converts a value set on a document into the texts stored for the index: one per value,
        /// several for a vector (an array, or a single value), none (null) for Nothing or "".
        /// Values are converted to the index's type first, reading text with the current culture;
        /// the texts themselves are culture-neutral.
        /// </summary>
        public static List<string> ToTexts(IndexDef index, object value)
        {
            var texts = new List<string>();
            var array = value as Array;
            if (array != null && !(value is byte[]))
            {
                if (!index.IsVector)
                    throw new COMException("Variable: " + index.Name + " takes a single value, not a vector!");
                foreach (object element in array)
                {
                    string text = ToText(index, element);
                    if (text != null)
                        texts.Add(text);
                }
            }
            else
            {
                string text = ToText(index, value);
                if (text != null)
                    texts.Add(text);
            }
            return texts.Count == 0 ? null : texts;
        }

        private static string ToText(IndexDef index, object value)
        {
            var wrapper = value as CurrencyWrapper;
            if (wrapper != null)
                value = wrapper.WrappedObject;
            if (value == null || value is DBNull || (value is string && (string)value == ""))
                return null;
            CultureInfo culture = CultureInfo.CurrentCulture;
            CultureInfo invariant = CultureInfo.InvariantCulture;
            switch (index.BaseType)
            {
                case 2:
                case 7:
                    return Convert.ToInt32(value, culture).ToString(invariant);
                case 3:
                case 6:
                    return Convert.ToDouble(value, culture).ToString("R", invariant);
                case 4:
                    return ToBoolean(value, culture) ? "True" : "False";
                case 5:
                case 9:
                    return Convert.ToDateTime(value, culture).ToString("s", invariant);
                case 8:
                    return Convert.ToDecimal(value, culture).ToString(invariant);
                default:
                    return Convert.ToString(value, culture);
            }
        }

        private static bool ToBoolean(object value, CultureInfo culture)
        {
            var text = value as string;
            if (text == null)
                return Convert.ToBoolean(value, culture);
            bool result;
            if (bool.TryParse(text, out result))
                return result;
            return double.Parse(text, culture) != 0;
        }

        /// <summary>The stored texts as the index's values: an object[] for a vector, else the single value.</summary>
        public static object FromTexts(IndexDef index, List<string> texts)
        {
            if (!index.IsVector)
                return FromText(index, texts[0]);
            var values = new object[texts.Count];
            for (int i = 0; i < texts.Count; i++)
                values[i] = FromText(index, texts[i]);
            return values;
        }

        private static object FromText(IndexDef index, string text)
        {
            CultureInfo invariant = CultureInfo.InvariantCulture;
            switch (index.BaseType)
            {
                case 2:
                case 7:
                    return int.Parse(text, invariant);
                case 3:
                case 6:
                    return double.Parse(text, invariant);
                case 4:
                    return bool.Parse(text);
                case 5:
                case 9:
                    return DateTime.Parse(text, invariant);
                case 8:
                    return decimal.Parse(text, invariant);
                default:
                    return text;
            }
        }
    }
}
