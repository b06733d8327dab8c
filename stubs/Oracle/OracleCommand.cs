// Stand-in for the Oracle client (Oracle.ManagedDataAccess.Client; no Oracle server here): the SQL goes to SQLite
// on a local file. A command runs its text as SQLite SQL on its connection's database file.
using System.Data;
using System.Data.Common;
using Mono.Data.Sqlite;

namespace Oracle.ManagedDataAccess.Client
{
    public class OracleCommand : DbCommand
    {
        private readonly SqliteCommand sqlite = new SqliteCommand();
        private OracleConnection connection;

        public OracleCommand()
        {
        }

        public OracleCommand(string commandText, OracleConnection connection)
        {
            CommandText = commandText;
            Connection = connection;
        }

        public override string CommandText
        {
            get { return sqlite.CommandText; }
            set { sqlite.CommandText = value; }
        }

        public override int CommandTimeout
        {
            get { return sqlite.CommandTimeout; }
            set { sqlite.CommandTimeout = value; }
        }

        public override CommandType CommandType
        {
            get { return sqlite.CommandType; }
            set { sqlite.CommandType = value; }
        }

        public override UpdateRowSource UpdatedRowSource
        {
            get { return sqlite.UpdatedRowSource; }
            set { sqlite.UpdatedRowSource = value; }
        }

        public override bool DesignTimeVisible
        {
            get { return sqlite.DesignTimeVisible; }
            set { sqlite.DesignTimeVisible = value; }
        }

        public new OracleConnection Connection
        {
            get { return connection; }
            set
            {
                connection = value;
                sqlite.Connection = value == null ? null : value.Sqlite;
            }
        }

        protected override DbConnection DbConnection
        {
            get { return Connection; }
            set { Connection = (OracleConnection)value; }
        }

        protected override DbParameterCollection DbParameterCollection
        {
            get { return sqlite.Parameters; }
        }

        protected override DbTransaction DbTransaction
        {
            get { return sqlite.Transaction; }
            set { sqlite.Transaction = (SqliteTransaction)value; }
        }

        public override int ExecuteNonQuery()
        {
            // Runs on SQLite, so Oracle-only SQL such as PL/SQL blocks or sequence calls fails
            // here, though the real client would run it.
            return sqlite.ExecuteNonQuery();
        }

        public override object ExecuteScalar()
        {
            return sqlite.ExecuteScalar();
        }

        protected override DbDataReader ExecuteDbDataReader(CommandBehavior behavior)
        {
            return sqlite.ExecuteReader(behavior);
        }

        protected override DbParameter CreateDbParameter()
        {
            // Makes a SQLite parameter, not an OracleParameter, so a caller that casts the result
            // to OracleParameter fails in this stub.
            return sqlite.CreateParameter();
        }

        public override void Prepare()
        {
            sqlite.Prepare();
        }

        public override void Cancel()
        {
            sqlite.Cancel();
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
