// Stand-in for System.Data.SqlServerCe.SqlCeException, SqlCeError and SqlCeErrorCollection
// (SQL Server Compact): engine errors of the SQLite database behind the stand-in. NativeError is the
// SQLite result code; the stand-in's own file checks report SQLITE_CANTOPEN (14) with the file as
// the error parameter.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data.Common;
using Mono.Data.Sqlite;

namespace System.Data.SqlServerCe
{
    public sealed class SqlCeException : DbException
    {
        private const int EFail = unchecked((int)0x80004005);
        private const int CantOpen = 14;
        private readonly SqlCeErrorCollection errors;

        private SqlCeException(string message, Exception inner, SqlCeError error) : base(message, inner)
        {
            // HResult is always E_FAIL here, and NativeError holds SQLite result codes rather than
            // the error numbers of the real engine.
            HResult = EFail;
            Source = "SQL Server Compact stand-in (SQLite)";
            errors = new SqlCeErrorCollection(error);
        }

        public SqlCeErrorCollection Errors { get { return errors; } }

        public int NativeError { get { return errors.Count > 0 ? errors[0].NativeError : 0; } }

        internal static SqlCeException From(SqliteException ex)
        {
            int code = (int)ex.ErrorCode;
            return new SqlCeException(ex.Message, ex, new SqlCeError(ex.Message, code, EFail, new string[0]));
        }

        internal static SqlCeException ForFile(string message, string file)
        {
            return new SqlCeException(message, null, new SqlCeError(message, CantOpen, EFail, new[] { file }));
        }
    }

    public sealed class SqlCeError
    {
        private readonly string message;
        private readonly int nativeError;
        private readonly int hResult;
        private readonly string[] errorParameters;

        internal SqlCeError(string message, int nativeError, int hResult, string[] errorParameters)
        {
            this.message = message;
            this.nativeError = nativeError;
            this.hResult = hResult;
            this.errorParameters = errorParameters;
        }

        public string Message { get { return message; } }
        public int NativeError { get { return nativeError; } }
        public int HResult { get { return hResult; } }
        public string[] ErrorParameters { get { return errorParameters; } }

        public override string ToString()
        {
            return "SqlCeError " + nativeError + ": " + message;
        }
    }

    public sealed class SqlCeErrorCollection : IEnumerable
    {
        private readonly List<SqlCeError> errors = new List<SqlCeError>();

        internal SqlCeErrorCollection(SqlCeError error)
        {
            errors.Add(error);
        }

        public int Count { get { return errors.Count; } }

        public SqlCeError this[int index] { get { return errors[index]; } }

        public IEnumerator GetEnumerator() { return errors.GetEnumerator(); }
    }
}
