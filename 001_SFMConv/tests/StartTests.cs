/*
 * Starts the built program as a separate mono process, with XDG_DATA_HOME set to a fresh temp
 * folder so that its user settings are written there, and then inspects the user.config file it
 * saves. The first start must save all three recent file lists as empty string arrays. A second
 * start must leave the file untouched.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Threading;
using Xunit;

namespace SFMConv.Tests
{
	public class StartTests
	{
		/// <summary>Starts the program under mono with its settings in the given folder, and ends it after a while</summary>
		private static void Start(string dataHome, Func<bool> until)
		{
			var info = new ProcessStartInfo("mono", "\"" + typeof(Program).Assembly.Location + "\"") { UseShellExecute = false };
			info.EnvironmentVariables["XDG_DATA_HOME"] = dataHome;
			using (var process = Process.Start(info))
			{
				// Polls every 100 ms for up to about ten seconds, and stops early once until holds
				// or the process has exited.
				for (var i = 0; i < 100 && !until() && !process.HasExited; i++)
					Thread.Sleep(100);
				// The program must still be running at this point; it is killed rather than
				// closed, so only what it wrote while starting is checked.
				Assert.False(process.HasExited);
				process.Kill();
			}
		}

		[Fact]
		public void FirstStartSavesEmptyRecentFileLists()
		{
			var dataHome = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName());
			try
			{
				// user.config is searched for in every subfolder, because the settings provider
				// chooses the path under dataHome.
				Func<string> config = () => Directory.Exists(dataHome)
					? Directory.GetFiles(dataHome, "user.config", SearchOption.AllDirectories).FirstOrDefault() : null;
				Start(dataHome, () => config() != null);
				var text = File.ReadAllText(config());
				foreach (var name in new[] { "RecentFiles", "RecentFilesCodePages", "ConverterMappingRecentFiles" })
					Assert.Contains($"<setting name=\"{name}\" serializeAs=\"Xml\">", text);
				// Exactly three ArrayOfString elements, one for each list, and no string items
				// inside any of them.
				Assert.Equal(3, text.Split(new[] { "<ArrayOfString" }, StringSplitOptions.None).Length - 1);
				Assert.DoesNotContain("<string>", text);

				// A later start leaves the file as it is.
				var written = File.GetLastWriteTimeUtc(config());
				// until never holds, so this run lasts the full ten seconds.
				Start(dataHome, () => false);
				Assert.Equal(written, File.GetLastWriteTimeUtc(config()));
				Assert.Equal(text, File.ReadAllText(config()));
			}
			finally
			{
				Directory.Delete(dataHome, true);
			}
		}
	}
}
