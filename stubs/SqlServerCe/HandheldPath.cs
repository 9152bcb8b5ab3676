// Part of the stand-in for System.Data.SqlServerCe (SQL Server Compact): reads the database file
// from a connection string and turns a handheld path into a path of this machine. SQLite is native
// code and does not see MONO_IOMAP, so "\My Documents\PELTALIN\X.sdf" must reach it as
// "/My Documents/PELTALIN/X.sdf", and a relative path is taken from the current directory.
using System;
using System.Data.Common;
using System.IO;

namespace System.Data.SqlServerCe
{
    internal static class HandheldPath
    {
        // Accepts both "Data Source=..." and "DataSource='...'"; other keywords are ignored.
        internal static string DataSourceOf(string connectionString)
        {
            if (string.IsNullOrEmpty(connectionString))
                return null;
            var builder = new DbConnectionStringBuilder();
            builder.ConnectionString = connectionString;
            foreach (string key in builder.Keys)
            {
                if (string.Equals(key.Replace(" ", ""), "datasource", StringComparison.OrdinalIgnoreCase))
                    return Convert.ToString(builder[key]);
            }
            return null;
        }

        internal static string ToHost(string path)
        {
            if (Path.DirectorySeparatorChar == '/')
                path = path.Replace('\\', '/');
            return Path.GetFullPath(path);
        }
    }
}
