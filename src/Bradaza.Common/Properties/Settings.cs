namespace Bradaza.Common.Properties
{
	/// <summary>
	/// The settings of Bradaza.Common, read from the program's .config file.
	/// </summary>
	public sealed class Settings : System.Configuration.ApplicationSettingsBase
	{
		private static Settings defaultInstance = (Settings) Synchronized(new Settings());

		public static Settings Default
		{
			get { return defaultInstance; }
		}

		/// <summary>
		/// The connection to the program's database: its data file beside the program.
		/// </summary>
		[System.Configuration.ApplicationScopedSetting]
		[System.Configuration.DefaultSettingValue(@"Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Astrologia.sql")]
		public string ConnectionString
		{
			get { return (string) this["ConnectionString"]; }
		}
	}
}
