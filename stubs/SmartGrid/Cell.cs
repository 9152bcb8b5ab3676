// Stand-in for the third-party Renvaren SmartGrid control (Renvaren.Controls.SmartGrid), built on the
// WinForms DataGridView: a cell and the CustomizeCell event.
using System;
using System.Globalization;

namespace Renvaren.Controls.SmartGrid
{
	/// <summary>
	/// A grid cell: its column, its row (-1 for the header), the bound value and the text shown.
	/// </summary>
	public class Cell
	{
		private readonly Column _column;
		private readonly int _rowIndex;
		private readonly object _data;
		private string _text;
		private bool _textSet;

		internal Cell(Column column, int rowIndex, object data)
		{
			_column = column;
			_rowIndex = rowIndex;
			_data = data;
			_text = data == null || data is DBNull ? "" : Convert.ToString(data, CultureInfo.CurrentCulture);
		}

		public Column Column
		{
			get { return _column; }
		}

		public int RowIndex
		{
			get { return _rowIndex; }
		}

		public object Data
		{
			get { return _data; }
		}

		/// <summary>
		/// The text the cell shows; a CustomizeCell handler may replace it.
		/// </summary>
		public string Text
		{
			get { return _text; }
			set
			{
				_text = value;
				_textSet = true;
			}
		}

		internal bool TextSet
		{
			get { return _textSet; }
		}
	}

	public class CustomizeCellEventArgs : EventArgs
	{
		private readonly Cell _cell;

		public CustomizeCellEventArgs(Cell cell)
		{
			_cell = cell;
		}

		public Cell Cell
		{
			get { return _cell; }
		}
	}

	public delegate void CustomizeCellEventHandler(object sender, CustomizeCellEventArgs e);
}
