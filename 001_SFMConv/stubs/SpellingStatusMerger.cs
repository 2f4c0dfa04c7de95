// Stand-in for the Paratext plug-in's file writer (SIL.SpellFixerPluginForParatext.SpellingStatusMerger),
// outside code that no registry serves: it writes the document over the file, UTF-8, indented.
using System.Text;
using System.Xml;
using System.Xml.Linq;

namespace SIL.SpellFixerPluginForParatext
{
	public static class SpellingStatusMerger
	{
		public static void Save(XDocument document, string filespec)
		{
			var settings = new XmlWriterSettings { Encoding = new UTF8Encoding(false), Indent = true };
			using (var writer = XmlWriter.Create(filespec, settings))
				document.Save(writer);
		}
	}
}
