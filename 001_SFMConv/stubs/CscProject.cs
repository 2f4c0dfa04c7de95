// Stand-in for SpellFixer's project (SpellingFixer30.CscProject), outside code that no registry
// serves. It reads a plain project file: UTF-8 text, one entry a line; "misspelling<TAB>correction"
// is a correction, any other non-blank line a known good word.
using System.Collections.Generic;
using System.Drawing;
using System.IO;

namespace SpellingFixer30
{
	public class CscProject
	{
		private readonly List<string> _knownGoodWords = new List<string>();
		private readonly List<KeyValuePair<string, string>> _spellingCorrections = new List<KeyValuePair<string, string>>();

		public CscProject(string projectFilespec)
		{
			ProjectDirectory = Path.GetDirectoryName(Path.GetFullPath(projectFilespec));
			foreach (var line in File.ReadAllLines(projectFilespec, System.Text.Encoding.UTF8))
			{
				if (string.IsNullOrWhiteSpace(line))
					continue;
				var tab = line.IndexOf('\t');
				if (tab < 0)
					_knownGoodWords.Add(line);
				else
					_spellingCorrections.Add(new KeyValuePair<string, string>(line.Substring(0, tab), line.Substring(tab + 1)));
			}
		}

		public IEnumerable<string> KnownGoodWords => _knownGoodWords;

		/// <summary>Misspelling → correction</summary>
		public IEnumerable<KeyValuePair<string, string>> SpellingCorrections => _spellingCorrections;

		/// <summary>The vernacular font; a plain system font stands in for the project's own.</summary>
		public Font Font => SystemFonts.DefaultFont;

		/// <summary>The folder holding the project file</summary>
		public string ProjectDirectory { get; }
	}
}
