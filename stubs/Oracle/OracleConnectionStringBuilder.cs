// Stand-in for the Oracle client (Oracle.ManagedDataAccess.Client; no Oracle server here): the SQL goes to SQLite
// on a local file. The connection string's parts: Data Source (the SQLite database file), User Id, Password,
// Persist Security Info and Connection Timeout; SQLite uses only the Data Source.
using System;
using System.Data.Common;

namespace Oracle.ManagedDataAccess.Client
{
    public class OracleConnectionStringBuilder : DbConnectionStringBuilder
    {
        public OracleConnectionStringBuilder()
        {
        }

        public OracleConnectionStringBuilder(string connectionString)
        {
            ConnectionString = connectionString;
        }

        public string DataSource
        {
            get { return GetText("Data Source"); }
            set { this["Data Source"] = value; }
        }

        public string UserID
        {
            get { return GetText("User Id"); }
            set { this["User Id"] = value; }
        }

        public string Password
        {
            get { return GetText("Password"); }
            set { this["Password"] = value; }
        }

        public bool PersistSecurityInfo
        {
            get { return GetText("Persist Security Info").Equals("True", StringComparison.OrdinalIgnoreCase); }
            set { this["Persist Security Info"] = value; }
        }

        public int ConnectionTimeout
        {
            get { string text = GetText("Connection Timeout"); return text == "" ? 15 : Convert.ToInt32(text); }
            set { this["Connection Timeout"] = value; }
        }

        private string GetText(string keyword)
        {
            object value;
            return TryGetValue(keyword, out value) ? Convert.ToString(value) : "";
        }
    }
}
