// Stand-in for the third-party Renvaren SmartGrid control (Renvaren.Controls.SmartGrid), built on the
// WinForms DataGridView: a grid column and the grid's column list.
using System;
using System.Collections;
using System.Windows.Forms;

namespace Renvaren.Controls.SmartGrid
{
	/// <summary>
	/// One grid column; DataMember is the list property it shows.
	/// </summary>
	public class Column
	{
		private readonly DataGridViewColumn _column;
		private bool _customizeCells;

		internal Column(DataGridViewColumn column)
		{
			_column = column;
		}

		internal DataGridViewColumn GridColumn
		{
			get { return _column; }
		}

		public string DataMember
		{
			get { return _column.DataPropertyName; }
			set { _column.DataPropertyName = value; }
		}

		public string HeaderText
		{
			get { return _column.HeaderText; }
			set { _column.HeaderText = value; }
		}

		/// <summary>
		/// When set, the grid raises CustomizeCell for each data cell of this column.
		/// </summary>
		public bool CustomizeCells
		{
			get { return _customizeCells; }
			set
			{
				_customizeCells = value;
				if (_column.DataGridView != null)
					_column.DataGridView.InvalidateColumn(_column.Index);
			}
		}

		/// <summary>
		/// Width in pixels; 0 hides the column.
		/// </summary>
		public int Width
		{
			get { return _column.Visible ? _column.Width : 0; }
			set
			{
				_column.Visible = value > 0;
				if (value > 0)
					_column.Width = Math.Max(value, _column.MinimumWidth);
			}
		}
	}

	/// <summary>
	/// The columns of a grid, in display order.
	/// </summary>
	public class ColumnCollection : IEnumerable
	{
		private readonly DataGridView _grid;

		internal ColumnCollection(DataGridView grid)
		{
			_grid = grid;
		}

		/// <summary>
		/// The one wrapper of a grid column, kept in its Tag so settings such as CustomizeCells stay.
		/// </summary>
		internal Column Wrap(DataGridViewColumn column)
		{
			Column wrapper = column.Tag as Column;
			if (wrapper == null)
			{
				wrapper = new Column(column);
				column.Tag = wrapper;
			}
			return wrapper;
		}

		public int Count
		{
			get { return _grid.Columns.Count; }
		}

		public Column this[int index]
		{
			get { return Wrap(_grid.Columns[index]); }
		}

		public void Remove(Column column)
		{
			_grid.Columns.Remove(column.GridColumn);
		}

		public IEnumerator GetEnumerator()
		{
			for (int i = 0; i < _grid.Columns.Count; i++)
				yield return Wrap(_grid.Columns[i]);
		}
	}
}
