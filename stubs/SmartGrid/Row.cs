// Stand-in for the third-party Renvaren SmartGrid control (Renvaren.Controls.SmartGrid), built on the
// WinForms DataGridView: a grid row and the grid's row list.
using System.Collections;
using System.Windows.Forms;

namespace Renvaren.Controls.SmartGrid
{
	/// <summary>
	/// One data row of the grid.
	/// </summary>
	public class Row
	{
		private readonly DataGridViewRow _row;

		internal Row(DataGridViewRow row)
		{
			_row = row;
		}

		public int Height
		{
			get { return _row.Height; }
			set { _row.Height = value; }
		}
	}

	/// <summary>
	/// The data rows of a grid, top to bottom.
	/// </summary>
	public class RowCollection : IEnumerable
	{
		private readonly DataGridView _grid;

		internal RowCollection(DataGridView grid)
		{
			_grid = grid;
		}

		public int Count
		{
			get { return _grid.Rows.Count; }
		}

		public IEnumerator GetEnumerator()
		{
			foreach (DataGridViewRow row in _grid.Rows)
				yield return new Row(row);
		}
	}
}
