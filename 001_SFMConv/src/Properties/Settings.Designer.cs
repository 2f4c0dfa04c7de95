using System.Collections.Specialized;
using System.Configuration;

namespace SFMConv.Properties
{
	/// <summary>
	/// The user's settings. The recent file lists have no default value, so each is null until
	/// first saved.
	/// </summary>
	internal sealed partial class Settings : ApplicationSettingsBase
	{
		private static readonly Settings defaultInstance = (Settings)Synchronized(new Settings());

		public static Settings Default => defaultInstance;

		[UserScopedSetting]
		public StringCollection RecentFiles
		{
			get { return (StringCollection)this["RecentFiles"]; }
			set { this["RecentFiles"] = value; }
		}

		[UserScopedSetting]
		public StringCollection RecentFilesCodePages
		{
			get { return (StringCollection)this["RecentFilesCodePages"]; }
			set { this["RecentFilesCodePages"] = value; }
		}

		[UserScopedSetting]
		public StringCollection ConverterMappingRecentFiles
		{
			get { return (StringCollection)this["ConverterMappingRecentFiles"]; }
			set { this["ConverterMappingRecentFiles"] = value; }
		}
	}
}
