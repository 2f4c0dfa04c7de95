/*
 * Shows a modal dialog with one grid row per spelling conflict and a tick box the user toggles to
 * choose the conflicts where SpellFixer's status should overwrite Paratext's. Each row's Tag holds
 * its conflict, so ConflictsToReplace can read the ticked rows straight back, in grid order. The
 * tick boxes commit as soon as they change, so UpdateCount can refresh the count label on each
 * value change and after SetAll. The Export and Cancel buttons set the DialogResult that
 * ShowDialog returns.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace SFMConv
{
	/// <summary>
	/// Lets the user choose, for each spelling conflict, whether SpellFixer's spelling status should
	/// replace the one in Paratext. Anything left unticked is left alone.
	/// </summary>
	class ParatextConflictsForm : Form
	{
		/// <summary>
		/// Used both to create the tick box column and to look up its cell in every row, so each of
		/// those lookups depends on this one name.
		/// </summary>
		private const string ColumnReplace = "Replace";

		/// <summary>
		/// Rows are built from this list once, in the constructor; after that it is used only for
		/// its total in the count label.
		/// </summary>
		private readonly List<ParatextSpellingConflict> _conflicts;
		private readonly DataGridView _grid = new DataGridView();
		private readonly Label _labelCount = new Label();

		public ParatextConflictsForm(List<ParatextSpellingConflict> conflicts, string paratextFilespec, Font vernacularFont)
		{
			_conflicts = conflicts;
			Text = "Spelling Differences between SpellFixer and Paratext";
			Size = new Size(860, 600);
			MinimumSize = new Size(600, 400);
			StartPosition = FormStartPosition.CenterParent;
			ShowInTaskbar = false;
			MinimizeBox = false;
			Font = new Font(SystemFonts.MessageBoxFont.FontFamily, 10);

			var layout = new TableLayoutPanel
			{
				Dock = DockStyle.Fill,
				ColumnCount = 1,
				RowCount = 3,
				Padding = new Padding(8)
			};
			layout.RowStyles.Add(new RowStyle(SizeType.AutoSize));
			// The grid row takes all remaining height, while the text row and the button row size
			// to their contents.
			layout.RowStyles.Add(new RowStyle(SizeType.Percent, 100));
			layout.RowStyles.Add(new RowStyle(SizeType.AutoSize));
			Controls.Add(layout);

			var label = new Label
			{
				AutoSize = true,
				MaximumSize = new Size(820, 0),
				Margin = new Padding(3, 3, 3, 8),
				Text = $"These words already have a different spelling status in Paratext ('{paratextFilespec}') " +
					"than they do in SpellFixer." + Environment.NewLine + Environment.NewLine +
					"Tick the ones where SpellFixer's spelling status should replace Paratext's. The ones left unticked will " +
					"stay the way Paratext has them. (Clicking Cancel exports nothing at all.)"
			};
			layout.Controls.Add(label, 0, 0);

			_grid.Dock = DockStyle.Fill;
			_grid.AllowUserToAddRows = false;
			_grid.AllowUserToDeleteRows = false;
			_grid.AllowUserToResizeRows = false;
			_grid.RowHeadersVisible = false;
			_grid.SelectionMode = DataGridViewSelectionMode.FullRowSelect;
			_grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill;
			_grid.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells;
			// This is the only editable column, because the three text columns are ReadOnly. The
			// FillWeights 12, 25, 32 and 32 share out the width in proportion, so this column gets
			// 12/101 of it.
			_grid.Columns.Add(new DataGridViewCheckBoxColumn
			{
				Name = ColumnReplace,
				HeaderText = ColumnReplace,
				FillWeight = 12,
				SortMode = DataGridViewColumnSortMode.NotSortable
			});
			// One style object is shared by all three text columns, so that words and corrections
			// appear in the vernacular font.
			var vernacularStyle = new DataGridViewCellStyle { Font = vernacularFont };
			_grid.Columns.Add(new DataGridViewTextBoxColumn
			{
				HeaderText = "Word",
				FillWeight = 25,
				ReadOnly = true,
				DefaultCellStyle = vernacularStyle
			});
			_grid.Columns.Add(new DataGridViewTextBoxColumn
			{
				HeaderText = "Paratext has it as",
				FillWeight = 32,
				ReadOnly = true,
				DefaultCellStyle = vernacularStyle
			});
			_grid.Columns.Add(new DataGridViewTextBoxColumn
			{
				HeaderText = "SpellFixer has it as",
				FillWeight = 32,
				ReadOnly = true,
				DefaultCellStyle = vernacularStyle
			});
			foreach (var conflict in _conflicts)
			{
				// Every row starts unticked (false), so nothing is replaced unless the user ticks
				// it. The returned index is used to attach the conflict to its row.
				var i = _grid.Rows.Add(false, conflict.Word, conflict.ParatextDescription, conflict.SpellFixerDescription);
				_grid.Rows[i].Tag = conflict;
			}
			// Commit a check box tick the moment it is toggled, so UpdateCount has the latest value.
			_grid.CurrentCellDirtyStateChanged += (s, e) =>
			{
				if (_grid.IsCurrentCellDirty)
					_grid.CommitEdit(DataGridViewDataErrorContexts.Commit);
			};
			// Mono toggles a clicked check box without marking the cell dirty, so the click
			// commits it too.
			_grid.CellContentClick += (s, e) => _grid.CommitEdit(DataGridViewDataErrorContexts.Commit);
			// This handler fires both for committed user ticks and for SetAll's direct value
			// writes.
			_grid.CellValueChanged += (s, e) => UpdateCount();
			layout.Controls.Add(_grid, 0, 1);

			var buttons = new TableLayoutPanel
			{
				Dock = DockStyle.Fill,
				AutoSize = true,
				ColumnCount = 6,
				RowCount = 1
			};
			buttons.ColumnStyles.Add(new ColumnStyle(SizeType.AutoSize));
			buttons.ColumnStyles.Add(new ColumnStyle(SizeType.AutoSize));
			buttons.ColumnStyles.Add(new ColumnStyle(SizeType.AutoSize));
			// The 100% column between the count label (column 2) and Export (column 4) stays
			// empty, which pushes Export and Cancel to the right.
			buttons.ColumnStyles.Add(new ColumnStyle(SizeType.Percent, 100));
			buttons.ColumnStyles.Add(new ColumnStyle(SizeType.AutoSize));
			buttons.ColumnStyles.Add(new ColumnStyle(SizeType.AutoSize));
			layout.Controls.Add(buttons, 0, 2);

			var tickAll = new Button { Text = "Tick &all", AutoSize = true };
			tickAll.Click += (s, e) => SetAll(true);
			var untickAll = new Button { Text = "&Untick all", AutoSize = true };
			untickAll.Click += (s, e) => SetAll(false);
			_labelCount.AutoSize = true;
			_labelCount.Anchor = AnchorStyles.Left;
			var ok = new Button { Text = "&Export", AutoSize = true, DialogResult = DialogResult.OK };
			var cancel = new Button { Text = "Cancel", AutoSize = true, DialogResult = DialogResult.Cancel };
			AcceptButton = ok;
			CancelButton = cancel;
			buttons.Controls.Add(tickAll, 0, 0);
			buttons.Controls.Add(untickAll, 1, 0);
			buttons.Controls.Add(_labelCount, 2, 0);
			buttons.Controls.Add(ok, 4, 0);
			buttons.Controls.Add(cancel, 5, 0);

			// Sets the initial "0 of N" text, because no value change has fired yet.
			UpdateCount();
		}

		/// <summary>The conflicts the user has ticked</summary>
		public List<ParatextSpellingConflict> ConflictsToReplace
		{
			get
			{
				// A cell whose Value isn't a bool, such as null, fails the "as bool?" test and
				// counts as unticked.
				return (from row in _grid.Rows.Cast<DataGridViewRow>()
						where (row.Cells[ColumnReplace].Value as bool?) == true
						select (ParatextSpellingConflict)row.Tag).ToList();
			}
		}

		private void SetAll(bool value)
		{
			// Ends any cell edit in progress before the values are written directly.
			_grid.EndEdit();
			foreach (DataGridViewRow row in _grid.Rows)
				row.Cells[ColumnReplace].Value = value;
			UpdateCount();
		}

		private void UpdateCount()
		{
			// Uses the same tick test as ConflictsToReplace, so the count shown matches what that
			// getter returns.
			var count = _grid.Rows.Cast<DataGridViewRow>().Count(r => (r.Cells[ColumnReplace].Value as bool?) == true);
			_labelCount.Text = $"   {count} of {_conflicts.Count} will be replaced";
		}
	}
}
