// Stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0), a Windows DLL that can't be had
// under Mono. It offers only the System.Data.OleDb members that the four programs call and hands
// their SQL, unchanged, with their parameter values, to SQLite through Mono.Data.Sqlite.
// A database file that is not there yet is made from the schema of the same name (vt1.mdb from
// vt1.sql) in the same folder.
using System.Collections.Generic;
using System.Data.Common;
using System.IO;
using System.Text.RegularExpressions;
using Mono.Data.Sqlite;

namespace System.Data.OleDb
{
    public class OleDbConnection : IDisposable
    {
        private readonly string connectionString;
        internal SqliteConnection Sqlite;

        public OleDbConnection()
        {
        }

        public OleDbConnection(string connectionString)
        {
            this.connectionString = connectionString;
        }

        public void Open()
        {
            if (Sqlite != null)
            {
                throw new InvalidOperationException("The connection was not closed. The connection's current state is open.");
            }
            // |DataDirectory| is the AppDomain's "DataDirectory" data where set, else the program's folder.
            string dataDirectory = AppDomain.CurrentDomain.GetData("DataDirectory") as string ?? AppDomain.CurrentDomain.BaseDirectory;
            string source = (string)new DbConnectionStringBuilder { ConnectionString = connectionString }["Data Source"];
            string path = source.Replace("|DataDirectory|", dataDirectory + "/").Replace('\\', '/');
            string schema = File.Exists(path) ? null : File.ReadAllText(Path.ChangeExtension(path, ".sql"));
            Sqlite = new SqliteConnection("Data Source=" + path);
            Sqlite.Open();
            if (schema != null)
            {
                using (var create = new SqliteCommand(schema, Sqlite))
                {
                    create.ExecuteNonQuery();
                }
            }
        }

        public void Close()
        {
            if (Sqlite != null)
            {
                Sqlite.Dispose();
                Sqlite = null;
            }
        }

        public void Dispose()
        {
            Close();
        }
    }

    public class OleDbParameterCollection : List<object>
    {
        public void AddWithValue(string parameterName, object value)
        {
            Add(value);
        }
    }

    public class OleDbCommand : IDisposable
    {
        private readonly string commandText;
        private readonly OleDbConnection connection;

        public OleDbParameterCollection Parameters { get; } = new OleDbParameterCollection();

        public OleDbCommand()
        {
        }

        public OleDbCommand(string commandText, OleDbConnection connection)
        {
            this.commandText = commandText;
            this.connection = connection;
        }

        private SqliteCommand Prepare()
        {
            var command = new SqliteCommand(commandText, connection.Sqlite);
            // OLE DB binds by position: the n-th value goes to the n-th placeholder, whatever its name.
            MatchCollection placeholders = Regex.Matches(commandText, @"@\w+");
            for (int i = 0; i < Parameters.Count; i++)
            {
                // As with the provider, null is no value (DBNull.Value is NULL), and the command fails.
                if (Parameters[i] == null)
                {
                    throw new InvalidOperationException("Parameter " + placeholders[i].Value + " has no default value.");
                }
                command.Parameters.AddWithValue(placeholders[i].Value, Parameters[i]);
            }
            return command;
        }

        public int ExecuteNonQuery()
        {
            using (SqliteCommand command = Prepare())
            {
                return command.ExecuteNonQuery();
            }
        }

        public OleDbDataReader ExecuteReader()
        {
            return new OleDbDataReader(Prepare().ExecuteReader());
        }

        public void Dispose()
        {
        }
    }

    public class OleDbDataReader
    {
        private readonly SqliteDataReader reader;

        internal OleDbDataReader(SqliteDataReader reader)
        {
            this.reader = reader;
        }

        public bool HasRows => reader.HasRows;

        public object this[string name] => reader[name];

        public bool Read()
        {
            return reader.Read();
        }

        public void Close()
        {
            reader.Close();
        }
    }
}
