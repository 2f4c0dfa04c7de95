/*
 * Checks that the conflicts dialog's Replace boxes, its tally label and its ConflictsToReplace
 * list stay in step, however a box changes: through the Tick all and Untick all buttons, a cell
 * value set in code, or a mouse click on the grid. The form is shown first so that its controls
 * and grid rows exist, and they are found by walking the whole control tree with
 * ExportTests.AllControls.
 */
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Xunit;

namespace SFMConv.Tests
{
	public class ConflictsFormTests
	{
		[Fact]
		public void TicksAndTallyFollowEachOther()
		{
			var conflicts = new List<ParatextSpellingConflict>
			{
				new ParatextSpellingConflict { Word = "good", ParatextState = "W" },
				new ParatextSpellingConflict { Word = "bda", ParatextState = "R", SpellFixerCorrection = "bad" }
			};
			using (var form = new ParatextConflictsForm(conflicts, "x.SpellingStatus", SystemFonts.DefaultFont))
			{
				form.Show();
				var controls = ExportTests.AllControls(form).ToList();
				var tally = controls.OfType<Label>().Single(l => l.Text.Contains("will be replaced"));
				var buttons = controls.OfType<Button>().ToList();
				// Nothing is ticked when the dialog opens, so the tally starts at 0 of 2.
				Assert.Contains("0 of 2", tally.Text);

				buttons.Single(b => b.Text == "Tick &all").PerformClick();
				Assert.Contains("2 of 2", tally.Text);
				Assert.Equal(conflicts, form.ConflictsToReplace);

				buttons.Single(b => b.Text == "&Untick all").PerformClick();
				Assert.Contains("0 of 2", tally.Text);
				Assert.Empty(form.ConflictsToReplace);

				var grid = controls.OfType<DataGridView>().Single();
				// A value set straight on the cell must still reach the tally and the list; only
				// the second row, the bda conflict, is ticked here.
				grid.Rows[1].Cells["Replace"].Value = true;
				Assert.Contains("1 of 2", tally.Text);
				Assert.Equal(new[] { conflicts[1] }, form.ConflictsToReplace);

				// A mouse click on a box counts at once, with no need to leave the cell.
				var box = grid.GetCellDisplayRectangle(0, 0, false);
				// The click lands in the middle of the first row's first cell, the box for good,
				// and row 1 is already ticked, so the tally reaches 2 of 2.
				var click = new MouseEventArgs(MouseButtons.Left, 1, box.X + box.Width / 2, box.Y + box.Height / 2, 0);
				// No real input is sent, so the protected mouse handlers are called through
				// reflection in the order a real click raises them.
				foreach (var handler in new[] { "OnMouseDown", "OnMouseClick", "OnMouseUp" })
					typeof(Control).GetMethod(handler, BindingFlags.Instance | BindingFlags.NonPublic).Invoke(grid, new object[] { click });
				Assert.Contains("2 of 2", tally.Text);
				Assert.Equal(conflicts, form.ConflictsToReplace);
			}
		}
	}
}
