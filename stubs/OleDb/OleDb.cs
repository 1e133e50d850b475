// Stand-in for System.Data.OleDb, which Mono does not implement. It hands every call on to
// SQLite through Mono.Data.Sqlite. A Data Source that names a .sql file (schema and rows) is
// loaded once per process into a SQLite database file in the temporary folder; any other Data
// Source is opened as a SQLite database. |DataDirectory| is the program's folder.
// Only the members that the program calls are here.
using System.Collections.Generic;
using System.IO;
using Mono.Data.Sqlite;

namespace System.Data.OleDb
{
	public sealed class OleDbConnection : IDisposable
	{
		private static readonly Dictionary<string, string> LoadedScripts = new Dictionary<string, string>();
		private readonly SqliteConnection inner;

		public OleDbConnection(string connectionString)
		{
			inner = new SqliteConnection("Data Source=" + DatabaseFile(DataSource(connectionString)));
		}

		private static string DataSource(string connectionString)
		{
			foreach(string part in connectionString.Split(';'))
			{
				string[] pair = part.Split(new[] { '=' }, 2);
				if(pair.Length == 2 && pair[0].Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase))
				{
					string path = pair[1].Trim().Replace("|DataDirectory|", AppDomain.CurrentDomain.BaseDirectory + Path.DirectorySeparatorChar);
					return Path.GetFullPath(path.Replace('\\', Path.DirectorySeparatorChar));
				}
			}
			throw new ArgumentException("The connection string names no Data Source.");
		}

		private static string DatabaseFile(string path)
		{
			if(!path.EndsWith(".sql", StringComparison.OrdinalIgnoreCase))
			{
				return path;
			}
			lock(LoadedScripts)
			{
				string file;
				if(!LoadedScripts.TryGetValue(path, out file))
				{
					file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") + ".db");
					using(SqliteConnection cn = new SqliteConnection("Data Source=" + file))
					{
						cn.Open();
						using(SqliteCommand cmd = cn.CreateCommand())
						{
							cmd.CommandText = File.ReadAllText(path);
							cmd.ExecuteNonQuery();
						}
					}
					LoadedScripts.Add(path, file);
				}
				return file;
			}
		}

		public void Open()
		{
			inner.Open();
		}

		public void Close()
		{
			inner.Close();
		}

		public void Dispose()
		{
			inner.Dispose();
		}

		public OleDbCommand CreateCommand()
		{
			return new OleDbCommand(inner.CreateCommand());
		}
	}

	public sealed class OleDbCommand : IDisposable
	{
		private readonly SqliteCommand inner;

		internal OleDbCommand(SqliteCommand command)
		{
			inner = command;
			Parameters = new OleDbParameterCollection(command.Parameters);
		}

		public string CommandText
		{
			get { return inner.CommandText; }
			set { inner.CommandText = value; }
		}

		public OleDbParameterCollection Parameters { get; private set; }

		public int ExecuteNonQuery()
		{
			return inner.ExecuteNonQuery();
		}

		public OleDbDataReader ExecuteReader()
		{
			return new OleDbDataReader(inner.ExecuteReader());
		}

		public void Dispose()
		{
			inner.Dispose();
		}
	}

	/// <summary>
	/// OleDb parameters are positional (? in the text); so are SQLite's unnamed ones.
	/// </summary>
	public sealed class OleDbParameter
	{
		public OleDbParameter(string name, object value)
		{
			ParameterName = name;
			Value = value;
		}

		public string ParameterName { get; set; }
		public object Value { get; set; }
	}

	public sealed class OleDbParameterCollection
	{
		private readonly SqliteParameterCollection inner;

		internal OleDbParameterCollection(SqliteParameterCollection parameters)
		{
			inner = parameters;
		}

		public void AddRange(OleDbParameter[] values)
		{
			foreach(OleDbParameter p in values)
			{
				inner.Add(new SqliteParameter { Value = p.Value });
			}
		}
	}

	public sealed class OleDbDataReader : IDisposable
	{
		private readonly SqliteDataReader inner;

		internal OleDbDataReader(SqliteDataReader reader)
		{
			inner = reader;
		}

		public object this[string name]
		{
			get { return inner[name]; }
		}

		public bool Read()
		{
			return inner.Read();
		}

		public object GetValue(int ordinal)
		{
			return inner.GetValue(ordinal);
		}

		public int GetValues(object[] values)
		{
			return inner.GetValues(values);
		}

		public void Close()
		{
			inner.Close();
		}

		public void Dispose()
		{
			inner.Dispose();
		}
	}
}
