// Stand-in for System.Data.SqlServerCe.SqlCeEngine (SQL Server Compact): creates the database file
// named by LocalConnectionString as an empty SQLite database.
using System;
using System.IO;

namespace System.Data.SqlServerCe
{
    public sealed class SqlCeEngine : IDisposable
    {
        public SqlCeEngine() { }

        public string LocalConnectionString { get; set; }

        // Fails when the file is already there, as the callers expect (they delete it first).
        public void CreateDatabase()
        {
            string source = HandheldPath.DataSourceOf(LocalConnectionString);
            if (string.IsNullOrEmpty(source))
                throw new ArgumentException("The local connection string names no Data Source.");
            string file = HandheldPath.ToHost(source);
            if (File.Exists(file))
                throw SqlCeException.ForFile("The database file already exists: " + source, file);
            try
            {
                // An empty file is an empty SQLite database.
                using (new FileStream(file, FileMode.CreateNew, FileAccess.Write)) { }
            }
            catch (IOException ex)
            {
                throw SqlCeException.ForFile("The database file cannot be created: " + ex.Message, file);
            }
            catch (UnauthorizedAccessException ex)
            {
                throw SqlCeException.ForFile("The database file cannot be created: " + ex.Message, file);
            }
        }

        public void Dispose() { }
    }
}
