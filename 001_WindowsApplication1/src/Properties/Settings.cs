/*
 * Holds one application-scoped connection string, Data Source=Northwind1.db by default, and shares
 * it through a synchronized Default instance.
 */
namespace WindowsApplication1.Properties
{
	// Einstellungen des Programms: Ort der Northwind1-Datenbank (SQLite-Datei, relativ zum Arbeitsordner).
	internal sealed class Settings : System.Configuration.ApplicationSettingsBase
	{
		public static Settings Default { get; } = (Settings)Synchronized(new Settings());

		[System.Configuration.ApplicationScopedSetting()]
		[System.Configuration.SpecialSetting(System.Configuration.SpecialSetting.ConnectionString)]
		[System.Configuration.DefaultSettingValue("Data Source=Northwind1.db")]
		public string Northwind1ConnectionString {
			// The value is read-only here. The tests replace it through the indexer.
			get { return (string)this["Northwind1ConnectionString"]; }
		}
	}
}
