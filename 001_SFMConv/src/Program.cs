/*
 * Starts the application. It turns on visual styles, makes sure the three recent-files settings
 * collections exist, and then runs SCConvForm as the main window.
 */
using System;
using System.Collections.Specialized;
using System.Windows.Forms;

namespace SFMConv
{
	static class Program
	{
		/// <summary>
		/// A public static reference to the main form.
		/// </summary>
		public static SCConvForm m_aForm;

		[STAThread]
		static void Main()
		{
			Application.EnableVisualStyles();
			Application.SetCompatibleTextRenderingDefault(false);

			// Each null collection is replaced with an empty one, and the settings are saved only
			// if at least one collection was replaced.
			bool settingsChanged = false;
			if (Properties.Settings.Default.RecentFiles == null)
			{
				Properties.Settings.Default.RecentFiles = new StringCollection();
				settingsChanged = true;
			}
			if (Properties.Settings.Default.RecentFilesCodePages == null)
			{
				Properties.Settings.Default.RecentFilesCodePages = new StringCollection();
				settingsChanged = true;
			}
			if (Properties.Settings.Default.ConverterMappingRecentFiles == null)
			{
				Properties.Settings.Default.ConverterMappingRecentFiles = new StringCollection();
				settingsChanged = true;
			}
			if (settingsChanged)
				Properties.Settings.Default.Save();

			m_aForm = new SCConvForm();
			Application.Run(m_aForm);
		}
	}
}
