// Stand-in for the Jet OLE DB provider (a Windows component; Mono has no OLE DB at all), see
// README.md. It runs the given SQL on the SQLite file that the connection string's Data
// Source names, through Mono.Data.Sqlite.
using System.Collections;
using System.Data.Common;
using Mono.Data.Sqlite;

namespace System.Data.OleDb
{
    public class OleDbConnection
    {
        internal readonly SqliteConnection Connection = new SqliteConnection();

        public string ConnectionString { get; set; }

        public void Open()
        {
            DbConnectionStringBuilder given = new DbConnectionStringBuilder();
            given.ConnectionString = ConnectionString;
            SqliteConnectionStringBuilder sqlite = new SqliteConnectionStringBuilder();
            // The pages build Windows paths, so a backslash is a folder separator here too.
            sqlite.DataSource = ((string)given["Data Source"]).Replace('\\', '/');
            sqlite.FailIfMissing = true;
            Connection.ConnectionString = sqlite.ToString();
            Connection.Open();
        }

        public void Close()
        {
            Connection.Close();
        }
    }

    public class OleDbCommand
    {
        private readonly SqliteCommand command;

        public OleDbCommand(string commandText, OleDbConnection connection)
        {
            command = new SqliteCommand(commandText, connection.Connection);
        }

        // The rows one by one, as a data-bound control reads them.
        public IEnumerable ExecuteReader()
        {
            return command.ExecuteReader();
        }
    }
}
