// Stand-in for System.Data.SqlServerCe.SqlCeParameter (SQL Server Compact). A type set through
// SqlDbType or DbType converts the value before it is bound (a GUID given as text is stored as a
// GUID), so it reads back as Guid, Boolean, Int32, DateTime, Double or String.
using System;
using System.Data;
using System.Data.Common;
using System.Globalization;
using Mono.Data.Sqlite;

namespace System.Data.SqlServerCe
{
    public sealed class SqlCeParameter : DbParameter
    {
        private DbType? dbType;
        private object value;

        public SqlCeParameter()
        {
            Direction = ParameterDirection.Input;
            SourceVersion = DataRowVersion.Current;
        }

        public override string ParameterName { get; set; }
        public override ParameterDirection Direction { get; set; }
        public override bool IsNullable { get; set; }
        public override int Size { get; set; }
        public override string SourceColumn { get; set; }
        public override bool SourceColumnNullMapping { get; set; }
        public override DataRowVersion SourceVersion { get; set; }

        public override object Value
        {
            get { return value; }
            set { this.value = value; }
        }

        public override DbType DbType
        {
            get { return dbType ?? DbType.String; }
            set { dbType = value; }
        }

        public SqlDbType SqlDbType
        {
            get
            {
                // A DbType outside the five mapped here, such as Int64, reads back as NVarChar in
                // this stub, whereas SQL Server Compact maps it to its own type (BigInt for
                // Int64).
                switch (DbType)
                {
                    case DbType.Guid: return SqlDbType.UniqueIdentifier;
                    case DbType.Boolean: return SqlDbType.Bit;
                    case DbType.Int32: return SqlDbType.Int;
                    case DbType.DateTime: return SqlDbType.DateTime;
                    case DbType.Double: return SqlDbType.Float;
                    default: return SqlDbType.NVarChar;
                }
            }
            // Only the listed types are accepted; any other, such as SqlDbType.BigInt, Image or
            // VarBinary, throws ArgumentException in this stub, though SQL Server Compact's
            // SqlCeParameter accepts them.
            set
            {
                switch (value)
                {
                    case SqlDbType.UniqueIdentifier: dbType = DbType.Guid; break;
                    case SqlDbType.Bit: dbType = DbType.Boolean; break;
                    case SqlDbType.Int: dbType = DbType.Int32; break;
                    case SqlDbType.DateTime: dbType = DbType.DateTime; break;
                    case SqlDbType.Float: dbType = DbType.Double; break;
                    case SqlDbType.NVarChar:
                    case SqlDbType.NText:
                    case SqlDbType.NChar: dbType = DbType.String; break;
                    default: throw new ArgumentException("SqlDbType " + value + " is not supported.");
                }
            }
        }

        public override void ResetDbType() { dbType = null; }

        internal SqliteParameter ToSqlite()
        {
            object bound = value == null || value is DBNull ? DBNull.Value : Convert(value);
            var parameter = new SqliteParameter(ParameterName, bound);
            if (dbType.HasValue)
                parameter.DbType = dbType.Value;
            return parameter;
        }

        private object Convert(object given)
        {
            if (!dbType.HasValue)
                return given;
            var culture = CultureInfo.InvariantCulture;
            string text = given as string;
            switch (dbType.Value)
            {
                case DbType.Guid:
                    if (text != null) return new Guid(text);
                    if (given is byte[]) return new Guid((byte[])given);
                    return (Guid)given;
                case DbType.Boolean:
                    if (text != null && text.Trim() == "1") return true;
                    if (text != null && text.Trim() == "0") return false;
                    return System.Convert.ToBoolean(given, culture);
                case DbType.Int32:
                    return System.Convert.ToInt32(given, culture);
                case DbType.DateTime:
                    return System.Convert.ToDateTime(given, culture);
                case DbType.Double:
                    return System.Convert.ToDouble(given, culture);
                case DbType.String:
                    return System.Convert.ToString(given, culture);
                default:
                    return given;
            }
        }
    }
}
