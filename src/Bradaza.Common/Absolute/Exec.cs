using System.Data.OleDb;

namespace Bradaza.Common.Absolute
{
	/// <summary>
	/// Runs commands that do not return rows.
	/// </summary>
	public class Exec : Base
	{
		/// <summary>
		/// Runs an SQL statement with the given parameters.
		/// </summary>
		/// <returns>The number of rows affected.</returns>
		public int ExecuteSQL(string sqlInsert, params OleDbParameter[] @params)
		{
			using(OleDbCommand cmd = CreateCommand())
			{
				cmd.CommandText = sqlInsert;
				cmd.Parameters.AddRange(@params);
				return cmd.ExecuteNonQuery();
			}
		}
	}
}
