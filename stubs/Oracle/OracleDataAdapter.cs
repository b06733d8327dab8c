// Stand-in for the Oracle client (Oracle.ManagedDataAccess.Client; no Oracle server here): the SQL goes to SQLite
// on a local file. The adapter fills a DataSet or DataTable from its select command's SQLite result.
using System.Data.Common;

namespace Oracle.ManagedDataAccess.Client
{
    public class OracleDataAdapter : DbDataAdapter
    {
        public OracleDataAdapter()
        {
        }

        public OracleDataAdapter(OracleCommand selectCommand)
        {
            SelectCommand = selectCommand;
        }

        public new OracleCommand SelectCommand
        {
            get { return (OracleCommand)base.SelectCommand; }
            set { base.SelectCommand = value; }
        }
    }
}
