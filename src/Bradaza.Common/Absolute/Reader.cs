/*
 * Wraps an OleDb query and the rows it returns. A constructor or OpenQuery calls Open from Base,
 * builds a command, and keeps the resulting data reader. Read then moves through the rows, and the
 * getters read columns of the current row. Close releases the reader, then the command, then the
 * base connection.
 */
using System.Data.OleDb;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic;

namespace Bradaza.Common.Absolute
{
	/// <summary>
	/// Reads the rows returned by a query.
	/// </summary>
	public class Reader : Base
	{
		/// <summary>
		/// Stays null until OpenQuery runs, so Read and the getters need a query opened first.
		/// </summary>
		protected OleDbDataReader DataReader;
		private OleDbCommand cmd;

		public Reader(string sqlSelect)
		{
			OpenQuery(sqlSelect);
		}

		public Reader(string connectionName, string sqlSelect, params OleDbParameter[] @params)
		{
			OpenQuery(sqlSelect, @params);
		}

		public Reader()
		{
		}

		public void OpenQuery(string sqlSelect, params OleDbParameter[] @params)
		{
			Open();
			cmd = CreateCommand();
			cmd.CommandText = sqlSelect;
			cmd.Parameters.AddRange(@params);
			DataReader = cmd.ExecuteReader();
		}

		public void OpenQuery(string sqlSelect)
		{
			Open();
			cmd = CreateCommand();
			cmd.CommandText = sqlSelect;
			DataReader = cmd.ExecuteReader();
		}

		public bool Read()
		{
			return DataReader.Read();
		}

		public object GetValue(string ColName, object valueIfNull)
		{
			object value = RuntimeHelpers.GetObjectValue(DataReader[ColName]);
			// A database null is replaced by the caller's default: GetNumber gives 0 and GetString
			// gives "".
			if (Information.IsDBNull(value))
			{
				value = RuntimeHelpers.GetObjectValue(valueIfNull);
			}
			return value;
		}

		public object GetNumber(string ColName)
		{
			return RuntimeHelpers.GetObjectValue(GetValue(ColName, 0));
		}

		public object GetString(string ColName)
		{
			return RuntimeHelpers.GetObjectValue(GetValue(ColName, ""));
		}

		public object GetValue(int ColNumber)
		{
			return RuntimeHelpers.GetObjectValue(DataReader.GetValue(ColNumber));
		}

		/// <summary>
		/// The caller allocates Values; the result is how many columns were copied into it.
		/// </summary>
		public int GetValues(ref object[] Values)
		{
			return DataReader.GetValues(Values);
		}

		public override void Close()
		{
			// The null checks let Close run when no query was ever opened, as with the
			// parameterless constructor.
			if (DataReader != null)
			{
				DataReader.Close();
			}
			if (cmd != null)
			{
				cmd.Dispose();
			}
			base.Close();
		}
	}
}
