/*
 * Runs the whole export against real files in a fresh temp folder. TempProject lays out a status
 * file and a project file, each test calls Export with no owner window, and then it reads back the
 * status file, the backup and the summary. When a test raises the conflicts dialog, the dialog
 * must be answered before Export returns, so AnswerDialog hooks Application.Idle and clicks the
 * dialog's buttons from inside its own message loop.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using System.Xml.Linq;
using SpellingFixer30;
using Xunit;

namespace SFMConv.Tests
{
	/// <summary>A spelling status file in a folder named ABC, and a SpellFixer project file in another folder</summary>
	public sealed class TempProject : IDisposable
	{
		/// <summary>
		/// The random folder name keeps one run from meeting another, and Dispose deletes the
		/// folder with everything under it.
		/// </summary>
		public readonly string Root = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName());
		public string StatusFile => Path.Combine(Root, "ABC", "words.SpellingStatus");
		public string ProjectFile => Path.Combine(Root, "proj", "words.txt");
		/// <summary>
		/// The backup is expected beside the project file, and its name joins the status file's
		/// folder, ABC, with the status file's name.
		/// </summary>
		public string Backup => Path.Combine(Root, "proj", "ABC words.SpellingStatus.bak");

		public TempProject(string statuses, params string[] projectLines)
		{
			Directory.CreateDirectory(Path.GetDirectoryName(StatusFile));
			Directory.CreateDirectory(Path.GetDirectoryName(ProjectFile));
			// The statuses are wrapped in a SpellingStatus root, so an empty string gives an empty
			// root element.
			File.WriteAllText(StatusFile, "<SpellingStatus>" + statuses + "</SpellingStatus>");
			// Each argument becomes one line, and a line holding a tab is read as misspelling and
			// correction.
			File.WriteAllLines(ProjectFile, projectLines);
		}

		/// <summary>
		/// Single throws when the word has no status or has more than one, so every lookup also
		/// checks that exactly one exists.
		/// </summary>
		public XElement Status(string word) =>
			XDocument.Load(StatusFile).Root.Elements("Status").Single(s => (string)s.Attribute("Word") == word);

		public void Dispose() => Directory.Delete(Root, true);
	}

	public class ExportTests
	{
		private static bool Export(TempProject p, out string summary) =>
			ParatextSpellingStatusExport.Export(new CscProject(p.ProjectFile), p.StatusFile, null, out summary);

		[Fact]
		public void ExportAddsStatusesAndBacksUp()
		{
			// From good, a phrase and the correction bda to bad, the summary counts good and bad
			// as approved words added, one correction added and the phrase skipped.
			using (var p = new TempProject("<Status Word=\"old\" State=\"R\" />", "good", "two words", "bda\tbad"))
			{
				var before = File.ReadAllText(p.StatusFile);
				string summary;
				Assert.True(Export(p, out summary));
				Assert.Equal("R", (string)p.Status("good").Attribute("State"));
				Assert.Equal("R", (string)p.Status("bad").Attribute("State"));
				Assert.Equal("W", (string)p.Status("bda").Attribute("State"));
				Assert.Equal("bad", (string)p.Status("bda").Element("Correction"));
				Assert.Equal(before, File.ReadAllText(p.Backup));
				Assert.Contains("2 approved words added, 1 corrections added, 0 differences replaced, 0 differences left as Paratext has them, 1 phrases skipped", summary);
			}
		}

		/// <summary>Answers the conflicts dialog once it is shown, from the message loop</summary>
		private static void AnswerDialog(Action<Form> answer)
		{
			// idle is declared before it is assigned so that the lambda can unhook itself;
			// otherwise it would answer again on every later idle.
			EventHandler idle = null;
			idle = (s, e) =>
			{
				var form = Application.OpenForms.OfType<ParatextConflictsForm>().FirstOrDefault();
				// Idle also fires before the dialog appears, so nothing happens until the
				// conflicts form exists and is visible.
				if (form == null || !form.Visible)
					return;
				Application.Idle -= idle;
				answer(form);
			};
			Application.Idle += idle;
		}

		private static void Click(Form form, string text) =>
			AllControls(form).OfType<Button>().Single(b => b.Text == text).PerformClick();

		/// <summary>
		/// Walks depth first, each control before its children, so buttons nested inside panels are
		/// found too.
		/// </summary>
		internal static IEnumerable<Control> AllControls(Control parent) =>
			parent.Controls.Cast<Control>().SelectMany(c => new[] { c }.Concat(AllControls(c)));

		/// <summary>
		/// Both statuses contradict the project: Paratext marks good W although SpellFixer approves
		/// it, and bda R although SpellFixer corrects it, which gives two conflicts.
		/// </summary>
		private const string ConflictingStatuses = "<Status Word=\"good\" State=\"W\" /><Status Word=\"bda\" State=\"R\" />";

		[Fact]
		public void ExportReplacesTheTickedConflicts()
		{
			using (var p = new TempProject(ConflictingStatuses, "good", "bda\tbad"))
			{
				AnswerDialog(form => { Click(form, "Tick &all"); Click(form, "&Export"); });
				string summary;
				Assert.True(Export(p, out summary));
				Assert.Equal("R", (string)p.Status("good").Attribute("State"));
				Assert.Equal("W", (string)p.Status("bda").Attribute("State"));
				Assert.Equal("bad", (string)p.Status("bda").Element("Correction"));
				Assert.Contains("2 differences replaced, 0 differences left", summary);
			}
		}

		[Fact]
		public void CancellingTheConflictsChangesNothing()
		{
			// new alone would be a plain addition, yet Cancel discards that as well: Export
			// returns false, the file is unchanged and no backup is written.
			using (var p = new TempProject(ConflictingStatuses, "good", "new", "bda\tbad"))
			{
				var before = File.ReadAllText(p.StatusFile);
				AnswerDialog(form => Click(form, "Cancel"));
				string summary;
				Assert.False(Export(p, out summary));
				Assert.Equal(before, File.ReadAllText(p.StatusFile));
				Assert.False(File.Exists(p.Backup));
			}
		}

		[Fact]
		public void MissingFileThrows()
		{
			using (var p = new TempProject("", "good"))
			{
				File.Delete(p.StatusFile);
				string summary;
				// FileNotFoundException is one of the types the main window catches and reports in
				// a message box.
				Assert.Throws<FileNotFoundException>(() => Export(p, out summary));
			}
		}

		[Fact]
		public void NothingToChangeWritesNoBackup()
		{
			// good is already R, so nothing is added: Export still returns true, but the file
			// keeps its text and no backup is made.
			using (var p = new TempProject("<Status Word=\"good\" State=\"R\" />", "good"))
			{
				var before = File.ReadAllText(p.StatusFile);
				string summary;
				Assert.True(Export(p, out summary));
				Assert.Equal(before, File.ReadAllText(p.StatusFile));
				Assert.False(File.Exists(p.Backup));
				Assert.Contains("already has all of SpellFixer's", summary);
			}
		}
	}
}
