// Stand-in for System.Data.OleDb.OleDbConnection in the C# part (Xtenssions' xTestOleDbConnection):
// the connection only, as OleDb.vb opens it for the Visual Basic parts. A Microsoft.Jet.OLEDB.4.0
// connection opens the SQLite file named by its Data Source; any other provider fails to open.
using System.Data.Common;
using System.IO;
using Mono.Data.Sqlite;

namespace System.Data.OleDb
{
    internal sealed class OleDbConnection : IDisposable
    {
        private readonly DbConnectionStringBuilder _cs;
        private SqliteConnection _db;

        public OleDbConnection(string connectionString)
        {
            // Parsed here, so a malformed string throws at once, as OLE DB does.
            _cs = new DbConnectionStringBuilder { ConnectionString = connectionString };
        }

        private string Get(string key)
        {
            object v;
            return _cs.TryGetValue(key, out v) ? (string)v : "";
        }

        public void Open()
        {
            if (!Get("Provider").Equals("Microsoft.Jet.OLEDB.4.0", StringComparison.OrdinalIgnoreCase))
                throw new InvalidOperationException(string.Format("The provider '{0}' can't be had here: only Microsoft.Jet.OLEDB.4.0 databases open.", Get("Provider")));
            var file = Get("Data Source").Replace("|DataDirectory|", (string)AppDomain.CurrentDomain.GetData("DataDirectory") ?? AppDomain.CurrentDomain.BaseDirectory);
            if (Path.DirectorySeparatorChar != '\\') file = file.Replace('\\', Path.DirectorySeparatorChar);
            var db = new SqliteConnection(new SqliteConnectionStringBuilder { DataSource = file, FailIfMissing = true }.ConnectionString);
            try
            {
                db.Open();
                // SQLite reads the file only when asked: a file that isn't a database fails here.
                using (var probe = new SqliteCommand("SELECT COUNT(*) FROM sqlite_master", db)) probe.ExecuteScalar();
            }
            catch
            {
                db.Dispose();
                throw;
            }
            _db = db;
        }

        public void Close()
        {
            if (_db != null) _db.Dispose();
            _db = null;
        }

        public void Dispose()
        {
            Close();
        }
    }
}
