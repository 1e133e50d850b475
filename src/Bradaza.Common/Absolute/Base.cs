using System.Data.OleDb;

namespace Bradaza.Common.Absolute
{
	/// <summary>
	/// Holds the connection to the program's database.
	/// </summary>
	public class Base
	{
		protected OleDbConnection Connection;

		/// <summary>
		/// Opens the connection named by the ConnectionString setting; an open one stays as it is.
		/// </summary>
		public void Open()
		{
			if(Connection == null)
			{
				Connection = new OleDbConnection(Properties.Settings.Default.ConnectionString);
				Connection.Open();
			}
		}

		protected OleDbCommand CreateCommand()
		{
			Open();
			return Connection.CreateCommand();
		}

		public virtual void Close()
		{
			if(Connection != null)
			{
				Connection.Close();
				Connection = null;
			}
		}
	}
}
