using System.Windows.Forms;

namespace SFMConv
{
	#region Conflict data structure
	/// <summary>
	/// A word with a different spelling status in SpellFixer and in the target Paratext project.
	/// The user decides which of the two is kept.
	/// </summary>
	class ParatextSpellingConflict
	{
		public string Word { get; set; }

		/// <summary>'R' (correctly spelled) or 'W' (misspelled)</summary>
		public string ParatextState { get; set; }

		/// <summary>Paratext's correction for a misspelling, if any</summary>
		public string ParatextCorrection { get; set; }

		/// <summary>
		/// SpellFixer's correction for a misspelling, or null for a word SpellFixer regards as
		/// correctly spelled.
		/// </summary>
		public string SpellFixerCorrection { get; set; }

		// The element in the Paratext file, updated if the user chooses SpellFixer's statement
		internal System.Xml.Linq.XElement Status { get; set; }

		public string ParatextDescription
		{
			get
			{
				// Any state other than 'R' is shown as misspelled.
				if (ParatextState == ParatextSpellingStatusExport.StateRight)
					return "correct";
				return string.IsNullOrEmpty(ParatextCorrection) ? "misspelled" : "misspelled → " + ParatextCorrection;
			}
		}

		/// <summary>
		/// Null alone means correct, matching how Apply treats SpellFixerCorrection.
		/// </summary>
		public string SpellFixerDescription => SpellFixerCorrection == null ? "correct" : "misspelled → " + SpellFixerCorrection;
	}
	#endregion
}
