// Stands in for the Jet OLE DB provider (System.Data.OleDb over Microsoft.Jet.OLEDB.4.0), which
// does not exist here. The program's common class (cls_PelnotraCommonFunction) uses these
// OleDb-shaped classes as it would on Windows; they open the file named by the connection string's
// Data Source as an SQLite database through Mono.Data.Sqlite and turn the Access-only SQL the
// program writes (SELECT TOP n) into SQLite. Parameters are positional '?' as in OleDb.
using System;
using System.Collections.ObjectModel;
using System.Data;
using System.IO;
using System.Text.RegularExpressions;
using Mono.Data.Sqlite;

namespace Stubs.JetOleDb
{
    public sealed class OleDbConnection : IDisposable
    {
        SqliteConnection inner;

        public OleDbConnection(string connectionString) { ConnectionString = connectionString; }

        public string ConnectionString { get; set; }

        internal SqliteConnection Inner
        {
            get
            {
                if (inner == null) throw new InvalidOperationException("The connection is not open.");
                return inner;
            }
        }

        /// <summary>Opens the Data Source file; like Jet, a missing file is an error.</summary>
        public void Open()
        {
            string source = null;
            foreach (string part in (ConnectionString ?? "").Split(';'))
            {
                int eq = part.IndexOf('=');
                if (eq > 0 && part.Substring(0, eq).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase))
                    source = part.Substring(eq + 1).Trim();
            }
            if (string.IsNullOrEmpty(source)) throw new InvalidOperationException("The connection string names no Data Source.");
            source = source.Replace('\\', Path.DirectorySeparatorChar);
            if (!File.Exists(source)) throw new FileNotFoundException("Could not find file '" + source + "'.", source);
            var builder = new SqliteConnectionStringBuilder { DataSource = source, FailIfMissing = true };
            inner = new SqliteConnection(builder.ConnectionString);
            inner.Open();
        }

        public void Close()
        {
            if (inner != null) inner.Dispose();
            inner = null;
        }

        public void Dispose() { Close(); }
    }

    public sealed class OleDbParameter
    {
        public OleDbParameter(string name, object value) { ParameterName = name; Value = value; }
        public string ParameterName { get; set; }
        public object Value { get; set; }
    }

    /// <summary>Bound in order to the '?' placeholders; the names are not used, as in OleDb.</summary>
    public sealed class OleDbParameterCollection : Collection<OleDbParameter>
    {
        public OleDbParameter AddWithValue(string parameterName, object value)
        {
            var p = new OleDbParameter(parameterName, value);
            Add(p);
            return p;
        }
    }

    public sealed class OleDbCommand : IDisposable
    {
        public OleDbCommand(string cmdText, OleDbConnection connection)
        {
            CommandText = cmdText;
            Connection = connection;
            Parameters = new OleDbParameterCollection();
        }

        public string CommandText { get; set; }
        public OleDbConnection Connection { get; set; }
        public OleDbParameterCollection Parameters { get; private set; }

        public int ExecuteNonQuery()
        {
            using (SqliteCommand cmd = ToSqlite()) return cmd.ExecuteNonQuery();
        }

        internal SqliteCommand ToSqlite()
        {
            var cmd = new SqliteCommand(JetSql.ToSqlite(CommandText), Connection.Inner);
            foreach (OleDbParameter p in Parameters)
                cmd.Parameters.Add(new SqliteParameter { Value = p.Value ?? DBNull.Value });
            return cmd;
        }

        public void Dispose() { }
    }

    public sealed class OleDbDataAdapter : IDisposable
    {
        public OleDbDataAdapter(OleDbCommand selectCommand) { SelectCommand = selectCommand; }

        public OleDbCommand SelectCommand { get; set; }

        /// <summary>Fills (and creates, with its columns even when no row comes back) the table srcTable.</summary>
        public int Fill(DataSet dataSet, string srcTable)
        {
            using (SqliteCommand cmd = SelectCommand.ToSqlite())
            using (var adapter = new SqliteDataAdapter(cmd))
                return adapter.Fill(dataSet, srcTable);
        }

        public void Dispose() { }
    }

    /// <summary>The Access-only forms of the program's SQL, rewritten for SQLite.</summary>
    static class JetSql
    {
        // SELECT TOP n ... [;]  ->  SELECT ... LIMIT n
        static readonly Regex Top = new Regex(@"^(\s*SELECT\s+)TOP\s+(\d+)\s+(.*?)(\s*;?\s*)$",
            RegexOptions.IgnoreCase | RegexOptions.Singleline);

        internal static string ToSqlite(string sql)
        {
            Match m = Top.Match(sql ?? "");
            if (m.Success)
                sql = m.Groups[1].Value + m.Groups[3].Value + " LIMIT " + m.Groups[2].Value + m.Groups[4].Value;
            return sql;
        }
    }
}
