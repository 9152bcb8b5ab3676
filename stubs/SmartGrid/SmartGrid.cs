// Stand-in for the third-party Renvaren SmartGrid control (Renvaren.Controls.SmartGrid), built on the
// WinForms DataGridView. Only the members the PDA (003) calls are here.
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace Renvaren.Controls.SmartGrid
{
	/// <summary>
	/// A read-only grid over a list (a DataView in the PDA). With AutoColumns set, assigning DataSource
	/// makes one text column per property of the list, whose DataMember is that property's name.
	/// Columns with CustomizeCells set raise CustomizeCell for each data cell they draw.
	/// </summary>
	public class SmartGrid : Control
	{
		private static bool _autoColumns;
		private readonly DataGridView _grid;
		private readonly ColumnCollection _columns;
		private readonly RowCollection _rows;
		private IBindingList _list;
		private bool _resyncing;

		public event CustomizeCellEventHandler CustomizeCell;

		public SmartGrid()
		{
			_grid = new DataGridView();
			_grid.Dock = DockStyle.Fill;
			_grid.AutoGenerateColumns = false;
			_grid.ReadOnly = true;
			_grid.AllowUserToAddRows = false;
			_grid.AllowUserToDeleteRows = false;
			_grid.AllowUserToResizeRows = false;
			_grid.MultiSelect = false;
			_grid.RowHeadersVisible = false;
			_grid.SelectionMode = DataGridViewSelectionMode.CellSelect;
			_grid.CellFormatting += GridCellFormatting;
			_grid.DataError += delegate(object sender, DataGridViewDataErrorEventArgs e) { e.ThrowException = false; };
			_grid.Click += delegate(object sender, EventArgs e) { OnClick(e); };
			Controls.Add(_grid);
			_columns = new ColumnCollection(_grid);
			_rows = new RowCollection(_grid);
		}

		/// <summary>
		/// When set, grids make their columns from the DataSource they are given.
		/// </summary>
		public static bool AutoColumns
		{
			get { return _autoColumns; }
			set { _autoColumns = value; }
		}

		[DefaultValue(null)]
		public object DataSource
		{
			get { return _grid.DataSource; }
			set
			{
				_grid.DataSource = null;
				if (_autoColumns)
				{
					_grid.Columns.Clear();
					if (value != null)
					{
						foreach (PropertyDescriptor property in ListBindingHelper.GetListItemProperties(value))
						{
							DataGridViewTextBoxColumn column = new DataGridViewTextBoxColumn();
							column.Name = property.Name;
							column.DataPropertyName = property.Name;
							column.HeaderText = property.DisplayName;
							column.SortMode = DataGridViewColumnSortMode.NotSortable;
							_grid.Columns.Add(column);
						}
					}
				}
				_grid.DataSource = value;
				if (_list != null)
					_list.ListChanged -= ListChanged;
				_list = value is IListSource ? ((IListSource)value).GetList() as IBindingList : value as IBindingList;
				if (_list != null)
					_list.ListChanged += ListChanged;
			}
		}

		/// <summary>
		/// Keeps one grid row per list row: Mono's DataView reports a row made with AddNew as added
		/// a second time when its edit ends, and the DataGridView then shows it twice. A grid whose row
		/// count no longer matches is bound again (its columns stay).
		/// </summary>
		private void ListChanged(object sender, ListChangedEventArgs e)
		{
			if (_resyncing || _grid.Rows.Count == _list.Count)
				return;
			_resyncing = true;
			try
			{
				object source = _grid.DataSource;
				_grid.DataSource = null;
				_grid.DataSource = source;
				foreach (DataGridViewRow row in _grid.Rows)
					row.Height = _grid.RowTemplate.Height;
			}
			finally
			{
				_resyncing = false;
			}
		}

		public bool RowHeadersVisible
		{
			get { return _grid.RowHeadersVisible; }
			set { _grid.RowHeadersVisible = value; }
		}

		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public ColumnCollection Columns
		{
			get { return _columns; }
		}

		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public RowCollection Rows
		{
			get { return _rows; }
		}

		public int ColumnHeaderHeight
		{
			get { return _grid.ColumnHeadersHeight; }
		}

		/// <summary>
		/// Sets the height of every row, and of rows added later.
		/// </summary>
		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public int RowHeight
		{
			get { return _grid.RowTemplate.Height; }
			set
			{
				_grid.RowTemplate.Height = value;
				foreach (DataGridViewRow row in _grid.Rows)
					row.Height = value;
			}
		}

		/// <summary>
		/// Index of the row holding the current cell, or -1.
		/// </summary>
		public int ActiveRowIndex
		{
			get { return _grid.CurrentCell == null ? -1 : _grid.CurrentCell.RowIndex; }
		}

		/// <summary>
		/// The current cell, or Nothing when there is none.
		/// </summary>
		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public Cell SelectedCell
		{
			get
			{
				DataGridViewCell current = _grid.CurrentCell;
				if (current == null)
					return null;
				return new Cell(_columns.Wrap(_grid.Columns[current.ColumnIndex]), current.RowIndex, current.Value);
			}
		}

		public BorderStyle BorderStyle
		{
			get { return _grid.BorderStyle; }
			set { _grid.BorderStyle = value; }
		}

		/// <summary>
		/// A click selects the whole row rather than one cell.
		/// </summary>
		public bool FullRowSelect
		{
			get { return _grid.SelectionMode == DataGridViewSelectionMode.FullRowSelect; }
			set { _grid.SelectionMode = value ? DataGridViewSelectionMode.FullRowSelect : DataGridViewSelectionMode.CellSelect; }
		}

		private void GridCellFormatting(object sender, DataGridViewCellFormattingEventArgs e)
		{
			if (e.RowIndex < 0 || e.ColumnIndex < 0)
				return;
			Column column = _columns.Wrap(_grid.Columns[e.ColumnIndex]);
			if (!column.CustomizeCells)
				return;
			Cell cell = new Cell(column, e.RowIndex, e.Value);
			OnCustomizeCell(new CustomizeCellEventArgs(cell));
			if (cell.TextSet)
			{
				e.Value = cell.Text;
				e.FormattingApplied = true;
			}
		}

		protected virtual void OnCustomizeCell(CustomizeCellEventArgs e)
		{
			CustomizeCellEventHandler handler = CustomizeCell;
			if (handler != null)
				handler(this, e);
		}
	}
}
