// Stand-in for the Oracle client (Oracle.ManagedDataAccess.Client; no Oracle server here): the SQL goes to SQLite
// on a local file. A connection opens the SQLite database file that its Data Source names; the file must exist.
using System;
using System.Data;
using System.Data.Common;
using System.IO;
using Mono.Data.Sqlite;

namespace Oracle.ManagedDataAccess.Client
{
    public class OracleConnection : DbConnection
    {
        private readonly SqliteConnection sqlite = new SqliteConnection();
        private string connectionString = "";

        public OracleConnection()
        {
        }

        public OracleConnection(string connectionString)
        {
            ConnectionString = connectionString;
        }

        internal SqliteConnection Sqlite
        {
            get { return sqlite; }
        }

        public override string ConnectionString
        {
            get { return connectionString; }
            set { connectionString = value ?? ""; }
        }

        public override string DataSource
        {
            get { return new OracleConnectionStringBuilder(connectionString).DataSource; }
        }

        public override string Database
        {
            get { return sqlite.Database; }
        }

        public override string ServerVersion
        {
            get { return sqlite.ServerVersion; }
        }

        public override ConnectionState State
        {
            get { return sqlite.State; }
        }

        /// <summary>
        /// Unlike the Oracle client, which connects to a server and checks User Id and Password,
        /// this opens the SQLite file that Data Source names and ignores the credentials.
        /// </summary>
        public override void Open()
        {
            string file = DataSource;
            if (file == "")
            {
                throw new InvalidOperationException("The Oracle stand-in needs a Data Source naming a SQLite database file.");
            }
            if (!File.Exists(file))
            {
                throw new FileNotFoundException("The Oracle stand-in finds no SQLite database file for the Data Source: " + file, file);
            }

            SqliteConnectionStringBuilder target = new SqliteConnectionStringBuilder();
            target.DataSource = Path.GetFullPath(file);
            target.FailIfMissing = true;
            sqlite.ConnectionString = target.ConnectionString;
            sqlite.Open();
        }

        public override void Close()
        {
            sqlite.Close();
        }

        public override void ChangeDatabase(string databaseName)
        {
            sqlite.ChangeDatabase(databaseName);
        }

        public new OracleCommand CreateCommand()
        {
            OracleCommand command = new OracleCommand();
            command.Connection = this;
            return command;
        }

        protected override DbCommand CreateDbCommand()
        {
            return CreateCommand();
        }

        protected override DbTransaction BeginDbTransaction(IsolationLevel isolationLevel)
        {
            // This returns a SQLite transaction, not the OracleTransaction that the Oracle client
            // gives.
            return sqlite.BeginTransaction(isolationLevel);
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing)
            {
                sqlite.Dispose();
            }
            base.Dispose(disposing);
        }
    }
}
