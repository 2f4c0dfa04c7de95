using System;
using System.Drawing;
using System.IO;
using System.Windows.Forms;
using System.Xml;
using SpellingFixer30;

namespace SFMConv
{
	/// <summary>
	/// The main window. Its menu exports a SpellFixer project's spelling data to Paratext.
	/// </summary>
	class SCConvForm : Form
	{
		public SCConvForm()
		{
			Text = "SFM Converter";
			Size = new Size(640, 400);
			StartPosition = FormStartPosition.CenterScreen;

			var menu = new MenuStrip();
			var file = new ToolStripMenuItem("&File");
			var export = new ToolStripMenuItem("&Export Spelling Data to Paratext…");
			export.Click += (s, e) => ExportSpellingDataToParatext();
			file.DropDownItems.Add(export);
			menu.Items.Add(file);
			MainMenuStrip = menu;
			Controls.Add(menu);
		}

		private void ExportSpellingDataToParatext()
		{
			string projectFilespec, paratextFilespec;
			using (var dlg = new OpenFileDialog { Title = "Open the SpellFixer project" })
			{
				// A cancelled dialog does nothing.
				if (dlg.ShowDialog(this) != DialogResult.OK)
					return;
				projectFilespec = dlg.FileName;
			}
			using (var dlg = new OpenFileDialog
			{
				Title = "Choose the Paratext project's spelling status file",
				Filter = "All files (*.*)|*.*"
			})
			{
				if (dlg.ShowDialog(this) != DialogResult.OK)
					return;
				paratextFilespec = dlg.FileName;
			}

			try
			{
				string summary;
				// The summary says what happened, whether the export went through or was cancelled.
				ParatextSpellingStatusExport.Export(new CscProject(projectFilespec), paratextFilespec, this, out summary);
				MessageBox.Show(this, summary, Text);
			}
			catch (Exception ex) when (ex is FileNotFoundException || ex is ApplicationException || ex is XmlException)
			{
				// A missing file, or one that isn't a spelling status file; the window stays open.
				MessageBox.Show(this, ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error);
			}
		}
	}
}
