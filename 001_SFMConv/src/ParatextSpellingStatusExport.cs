using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using System.Xml.Linq;
using SIL.SpellFixerPluginForParatext;
using SpellingFixer30;

namespace SFMConv
{
	/// <summary>
	/// Merges SpellFixer's spelling data into a Paratext project's spelling status file, so that a
	/// correction the user has made here is seen as a correction in Paratext, and a good word stays a
	/// good word everywhere. Paratext's own data is never discarded.
	/// </summary>
	internal class ParatextSpellingStatusExport
	{
		// The spelling status values for correct and misspelled words
		public const string StateRight = "R";
		public const string StateWrong = "W";

		private const string StatusName = "Status";
		private const string WordName = "Word";
		private const string StateName = "State";
		private const string CorrectionName = "Correction";

		public List<ParatextSpellingConflict> Conflicts { get; } = new List<ParatextSpellingConflict>();
		public XDocument Document { get; private set; }
		public int NumApprovedWordsAdded { get; private set; }
		public int NumCorrectionsAdded { get; private set; }
		public int NumConflictsReplaced { get; private set; }
		public int NumSkipped { get; private set; }

		public bool HasChanges => NumApprovedWordsAdded + NumCorrectionsAdded + NumConflictsReplaced > 0;

		/// <summary>
		/// Exports SpellFixer's spelling data into the Paratext project.
		/// </summary>
		/// <param name="filespec">
		/// The full path of the Paratext project's spelling status file, e.g.
		/// .../My Project/&lt;ProjectCode&gt;.SpellingStatus
		/// </param>
		/// <param name="owner">The window to anchor the prompts on</param>
		/// <param name="summary">A sentence describing what happened</param>
		/// <returns>False if the user cancelled the export</returns>
		public static bool Export(CscProject project, string filespec, IWin32Window owner, out string summary)
		{
			if (!File.Exists(filespec))
				throw new FileNotFoundException($"The Paratext spelling status file '{filespec}' doesn't exist", filespec);

			summary = "Exporting spelling data to Paratext cancelled";

			// Paratext would overwrite changes made to this file while it is running.
			if (!CheckParatextIsClosed(owner))
				return false;

			// Plan only reads the file and edits the in-memory document; nothing is written until
			// Save below.
			var export = Plan(filespec, project.KnownGoodWords.ToList(), project.SpellingCorrections.ToList());
			if (export.Conflicts.Any())
			{
				using (var form = new ParatextConflictsForm(export.Conflicts, filespec, project.Font))
				{
					// Cancelling here leaves the file untouched, even the words that had no
					// conflict.
					if (form.ShowDialog(owner) != DialogResult.OK)
						return false;
					export.Apply(form.ConflictsToReplace);
				}
			}

			// Conflicts the user left unticked, e.g. 7 conflicts with 3 ticked leaves 4.
			var leftAlone = export.Conflicts.Count - export.NumConflictsReplaced;
			var details = $"{export.NumApprovedWordsAdded} approved words added, {export.NumCorrectionsAdded} corrections added, " +
				$"{export.NumConflictsReplaced} differences replaced, {leftAlone} differences left as Paratext has them";
			if (export.NumSkipped > 0)
				details += $", {export.NumSkipped} phrases skipped";

			// With nothing to write, no backup is made and the file is not saved.
			if (!export.HasChanges)
			{
				summary = $"Paratext's spelling data ('{filespec}') already has all of SpellFixer's ({details})";
				return true;
			}

			// The user may have switched Paratext on again while the conflicts were being dealt with.
			if (!CheckParatextIsClosed(owner))
				return false;

			// The project code is taken from the name of the folder holding the file, e.g. "ABC"
			// for .../ABC/x.SpellingStatus.
			var projectCode = Path.GetFileName(Path.GetDirectoryName(filespec));
			// The backup goes into SpellFixer's project folder and is overwritten on each export,
			// so it holds the state just before the latest save.
			File.Copy(filespec,
				Path.Combine(project.ProjectDirectory, projectCode + " " + Path.GetFileName(filespec) + ".bak"),
				overwrite: true);

			SpellingStatusMerger.Save(export.Document, filespec);
			summary = $"Spelling data exported to Paratext ('{filespec}'): {details}";
			return true;
		}

		/// <summary>Works out what the merge would do, without touching anything</summary>
		/// <param name="goodWords">SpellFixer's KnownGoodWords</param>
		/// <param name="corrections">SpellFixer's SpellingCorrections, misspelling → correction</param>
		public static ParatextSpellingStatusExport Plan(string filespec,
			IEnumerable<string> goodWords, IEnumerable<KeyValuePair<string, string>> corrections)
		{
			var export = new ParatextSpellingStatusExport { Document = XDocument.Load(filespec) };
			if (export.Document.Root == null)
				throw new ApplicationException($"The file '{filespec}' isn't a Paratext SpellingStatus file");
			export.Plan(goodWords, corrections.ToList());
			return export;
		}

		private void Plan(IEnumerable<string> goodWords, List<KeyValuePair<string, string>> corrections)
		{
			var root = Document.Root;

			// Only the first status for a word is used if the file has duplicates; later ones are
			// never touched.
			var existing = new Dictionary<string, XElement>(StringComparer.Ordinal);
			foreach (var status in root.Elements(StatusName))
			{
				var word = (string)status.Attribute(WordName);
				if (!string.IsNullOrEmpty(word) && !existing.ContainsKey(word))
					existing.Add(word, status);
			}

			// The replacement of a correction is a good word too.
			var good = new HashSet<string>(goodWords, StringComparer.Ordinal);
			// A word that is both a misspelling key and another correction's value counts as good,
			// and the correction loop then skips it.
			good.UnionWith(corrections.Select(c => c.Value).Where(IsSingleWord));

			// Sorted so new statuses are appended in a stable ordinal order from run to run.
			foreach (var word in good.OrderBy(w => w, StringComparer.Ordinal))
			{
				if (!IsSingleWord(word))
				{
					NumSkipped++;   // Paratext's words are single words
					continue;
				}
				XElement status;
				if (!existing.TryGetValue(word, out status))
				{
					// Recorded in existing so a later correction for the same word finds this
					// element instead of adding a second one.
					existing.Add(word, AddStatus(root, word, StateRight, null));
					NumApprovedWordsAdded++;
				}
				else if (StateOf(status) == StateWrong)
				{
					Conflicts.Add(new ParatextSpellingConflict
					{
						Word = word, ParatextState = StateWrong, ParatextCorrection = CorrectionOf(status),
						SpellFixerCorrection = null, Status = status
					});
				}
				else if (StateOf(status) != StateRight)
				{
					// A status with no (or some other) state becomes explicitly correct.
					SetStatus(status, StateRight, null);
					NumApprovedWordsAdded++;
				}
			}

			foreach (var c in corrections.OrderBy(c => c.Key, StringComparer.Ordinal))
			{
				var wrong = c.Key;
				var right = c.Value;
				// A correction whose misspelling or replacement has white space is counted once as
				// skipped.
				if (!IsSingleWord(wrong) || !IsSingleWord(right))
				{
					NumSkipped++;
					continue;
				}
				if (good.Contains(wrong))
					continue;   // already dealt with as a good word
				XElement status;
				if (!existing.TryGetValue(wrong, out status))
				{
					existing.Add(wrong, AddStatus(root, wrong, StateWrong, right));
					NumCorrectionsAdded++;
				}
				else
				{
					var state = StateOf(status);
					var correction = CorrectionOf(status);
					// Paratext already agrees exactly, so it is neither changed nor counted.
					if (state == StateWrong && correction == right)
						continue;
					if (state == StateWrong && string.IsNullOrEmpty(correction))
					{
						SetStatus(status, StateWrong, right);   // Marked wrong, but with no correction
						NumCorrectionsAdded++;
					}
					else if (state == StateWrong || state == StateRight)
					{
						Conflicts.Add(new ParatextSpellingConflict
						{
							Word = wrong, ParatextState = state, ParatextCorrection = correction,
							SpellFixerCorrection = right, Status = status
						});
					}
					else
					{
						SetStatus(status, StateWrong, right);   // Neither right nor wrong in Paratext
						NumCorrectionsAdded++;
					}
				}
			}
		}

		/// <summary>Replaces Paratext's statement with SpellFixer's, for the conflicts the user ticked</summary>
		public void Apply(IEnumerable<ParatextSpellingConflict> conflictsToReplace)
		{
			foreach (var conflict in conflictsToReplace)
			{
				// Null means SpellFixer says correct; anything else is its correction.
				if (conflict.SpellFixerCorrection == null)
					SetStatus(conflict.Status, StateRight, null);
				else
					SetStatus(conflict.Status, StateWrong, conflict.SpellFixerCorrection);
				NumConflictsReplaced++;
			}
		}

		#region Paratext running

		/// <summary>
		/// Returns true once Paratext is known not to be running, prompting the user to close it if it is.
		/// </summary>
		private static bool CheckParatextIsClosed(IWin32Window owner)
		{
			// Loops until Paratext is gone or the user gives up; Retry just checks again.
			while (IsParatextRunning())
			{
				var result = MessageBox.Show(owner,
					"Paratext is running. It has to be closed before its spelling data can be changed " +
					"(otherwise it would overwrite the changes)." + Environment.NewLine + Environment.NewLine +
					"Close Paratext and then click 'Retry'.",
					"Consistent Spelling Fixer", MessageBoxButtons.RetryCancel, MessageBoxIcon.Warning);
				if (result != DialogResult.Retry)
					return false;
			}
			return true;
		}

		/// <summary>
		/// True if a Paratext process is running.
		/// </summary>
		public static bool IsParatextRunning()
		{
			// Every process is disposed, including the one that ends the loop by matching.
			foreach (var process in System.Diagnostics.Process.GetProcesses())
			{
				try
				{
					// Any process whose name starts with "Paratext" counts, whatever its version.
					if (process.ProcessName.StartsWith("Paratext", StringComparison.OrdinalIgnoreCase))
						return true;
				}
				catch
				{
					// The process may have gone away, or not be ours to see.
				}
				finally
				{
					process.Dispose();
				}
			}
			return false;
		}
		#endregion

		#region XML helpers

		private static bool IsSingleWord(string word)
		{
			// Empty or null is not a word; any white space char makes it a phrase.
			return !string.IsNullOrEmpty(word) && !word.Any(char.IsWhiteSpace);
		}

		private static string StateOf(XElement status)
		{
			return (string)status.Attribute(StateName);
		}

		private static string CorrectionOf(XElement status)
		{
			// Null when there is no Correction element; an empty element gives "".
			return status.Element(CorrectionName)?.Value;
		}

		/// <summary>Appends a status with the given word, state and correction</summary>
		private static XElement AddStatus(XElement root, string word, string state, string correction)
		{
			var status = new XElement(StatusName, new XAttribute(WordName, word));
			root.Add(status);
			SetStatus(status, state, correction);
			return status;
		}

		/// <summary>Rewrites a status's state and correction</summary>
		private static void SetStatus(XElement status, string state, string correction)
		{
			status.SetAttributeValue(StateName, state);
			// Removes every Correction child, so a status never ends up with more than one.
			status.Elements(CorrectionName).Remove();
			// A null correction leaves no Correction element, as for a correct word.
			if (correction != null)
				status.Add(new XElement(CorrectionName, correction));
		}
		#endregion
	}
}
