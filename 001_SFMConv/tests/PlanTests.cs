using System.IO;
using System.Linq;
using System.Xml.Linq;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace SFMConv.Tests
{
	public class PlanTests
	{
		/// <param name="corrections">"misspelling>correction", comma-separated</param>
		/// <param name="counts">approved words added, corrections added, skipped, conflicts</param>
		[Theory]
		// a new good word
		[InlineData("", "good", "", "good", "R", null, "1 0 0 0")]
		// a good word that Paratext marks W: a conflict
		[InlineData("<Status Word='good' State='W' />", "good", "", "good", "W", null, "0 0 0 1")]
		// a status of another state becomes R
		[InlineData("<Status Word='good' State='X' />", "good", "", "good", "R", null, "1 0 0 0")]
		// a phrase is skipped
		[InlineData("", "two words", "", "two words", null, null, "0 0 1 0")]
		// a new correction; its replacement is a good word
		[InlineData("", "", "bda>bad", "bda", "W", "bad", "1 1 0 0")]
		// a correction that Paratext already has
		[InlineData("<Status Word='bda' State='W'><Correction>bad</Correction></Status><Status Word='bad' State='R' />", "", "bda>bad", "bda", "W", "bad", "0 0 0 0")]
		// a W status without a correction gets one
		[InlineData("<Status Word='bda' State='W' /><Status Word='bad' State='R' />", "", "bda>bad", "bda", "W", "bad", "0 1 0 0")]
		// a correction against an R status: a conflict
		[InlineData("<Status Word='bda' State='R' /><Status Word='bad' State='R' />", "", "bda>bad", "bda", "R", null, "0 0 0 1")]
		// a status of another state becomes W
		[InlineData("<Status Word='bda' /><Status Word='bad' State='R' />", "", "bda>bad", "bda", "W", "bad", "0 1 0 0")]
		// only the first of duplicate statuses is used
		[InlineData("<Status Word='good' /><Status Word='good' State='W' />", "good", "", "good", "R", null, "1 0 0 0")]
		// a correction whose misspelling is also a good word
		[InlineData("", "bda", "bda>bad", "bda", "R", null, "2 0 0 0")]
		public void Rules(string statuses, string goodWords, string corrections, string word, string state, string correction, string counts)
		{
			using (var p = new TempProject(statuses))
			{
				var export = ParatextSpellingStatusExport.Plan(p.StatusFile,
					goodWords.Split(',').Where(w => w != ""),
					corrections.Split(',').Where(c => c != "").Select(c => c.Split('>')).ToDictionary(c => c[0], c => c[1]));
				var status = export.Document.Root.Elements("Status").FirstOrDefault(s => (string)s.Attribute("Word") == word);
				Assert.Equal(state, (string)status?.Attribute("State"));
				Assert.Equal(correction, (string)status?.Element("Correction"));
				Assert.Equal(counts, $"{export.NumApprovedWordsAdded} {export.NumCorrectionsAdded} {export.NumSkipped} {export.Conflicts.Count}");
			}
		}

		[Fact]
		public void FileThatIsNotXmlThrows()
		{
			using (var p = new TempProject(""))
			{
				File.WriteAllText(p.StatusFile, "not xml");
				Assert.Throws<System.Xml.XmlException>(() => ParatextSpellingStatusExport.Plan(p.StatusFile, new string[0], new System.Collections.Generic.Dictionary<string, string>()));
			}
		}
	}
}
