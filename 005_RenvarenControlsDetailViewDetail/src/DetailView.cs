using System;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Windows.Forms;
using Renvaren.Controls.DetailView.DetailViewInternal;

namespace Renvaren.Controls.DetailView
{
	/// <summary>
	/// A column of labelled items for one record. With DataSource set (a DataView or DataTable) each
	/// item edits its DataMember column of the current row, which is the Position of the
	/// CurrencyManager that the inherited BindingContext gives for DataSource; so the record can be
	/// chosen from outside through BindingContext(DataSource).Position. Column errors of that row
	/// (DataRow.SetColumnError) are marked on the items' labels. Items that do not fit get a scroll bar.
	/// </summary>
	public class DetailView : Control
	{
		private readonly ItemCollection _items;
		private readonly VScrollBar _scrollBar;
		private int _labelWidth = 80;
		private int _separatorWidth = 4;
		private object _dataSource;
		private CurrencyManager _manager;
		private IBindingList _list;
		private Item _writing;
		private bool _laying;
		private LeftRightAligment _labelSide = LeftRightAligment.Left;

		internal readonly ToolTip ToolTip;

		public DetailView()
		{
			_items = new ItemCollection(this);
			_scrollBar = new VScrollBar();
			_scrollBar.Visible = false;
			_scrollBar.SmallChange = 10;
			_scrollBar.ValueChanged += delegate { LayoutItems(); };
			Controls.Add(_scrollBar);
			ToolTip = new ToolTip();
		}

		protected override Size DefaultSize
		{
			get { return new Size(200, 100); }
		}

		/// <summary>
		/// Width of the label column.
		/// </summary>
		[DefaultValue(80)]
		public int LabelWidth
		{
			get { return _labelWidth; }
			set
			{
				_labelWidth = Math.Max(0, value);
				LayoutItems();
			}
		}

		/// <summary>
		/// Gap between the label column and the editors.
		/// </summary>
		[DefaultValue(4)]
		public int SeparatorWidth
		{
			get { return _separatorWidth; }
			set
			{
				_separatorWidth = Math.Max(0, value);
				LayoutItems();
			}
		}

		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public ItemCollection Items
		{
			get { return _items; }
		}

		/// <summary>
		/// The list the items are bound to; Nothing unbinds them.
		/// </summary>
		[DefaultValue(null)]
		public object DataSource
		{
			get { return _dataSource; }
			set
			{
				_dataSource = value;
				Rebind();
			}
		}

		/// <summary>
		/// Removes the error marks, and the column errors of the items' columns in the current row.
		/// </summary>
		public void ClearErrorMessages()
		{
			DataRowView row = CurrentRow;
			foreach (Item item in _items)
			{
				if (row != null && IsBound(item) && row.Row.GetColumnError(item.DataMember).Length > 0)
					row.Row.SetColumnError(item.DataMember, "");
				item.ShowError("");
			}
		}

		protected override void OnBindingContextChanged(EventArgs e)
		{
			base.OnBindingContextChanged(e);
			Rebind();
		}

		protected override void OnParentChanged(EventArgs e)
		{
			base.OnParentChanged(e);
			Rebind();
		}

		protected override void OnCreateControl()
		{
			base.OnCreateControl();
			Rebind();
		}

		protected override void OnVisibleChanged(EventArgs e)
		{
			base.OnVisibleChanged(e);
			if (Visible)
				Rebind();
		}

		protected override void OnResize(EventArgs e)
		{
			base.OnResize(e);
			LayoutItems();
		}

		/// <summary>
		/// Follows the CurrencyManager that BindingContext gives for DataSource now, and its list.
		/// </summary>
		private void Rebind()
		{
			CurrencyManager manager = null;
			if (_dataSource != null)
			{
				BindingContext context = BindingContext;
				if (context != null)
					manager = context[_dataSource] as CurrencyManager;
			}
			if (manager != _manager)
			{
				if (_manager != null)
				{
					_manager.PositionChanged -= ManagerChanged;
					_manager.CurrentChanged -= ManagerChanged;
				}
				_manager = manager;
				if (_manager != null)
				{
					_manager.PositionChanged += ManagerChanged;
					_manager.CurrentChanged += ManagerChanged;
				}
			}
			IBindingList list = _manager == null ? null : _manager.List as IBindingList;
			if (list != _list)
			{
				if (_list != null)
					_list.ListChanged -= ListChanged;
				_list = list;
				if (_list != null)
					_list.ListChanged += ListChanged;
			}
			RefreshItems();
		}

		private void ManagerChanged(object sender, EventArgs e)
		{
			RefreshItems();
		}

		private void ListChanged(object sender, ListChangedEventArgs e)
		{
			RefreshItems();
		}

		/// <summary>
		/// The row at the manager's Position, or Nothing.
		/// </summary>
		private DataRowView CurrentRow
		{
			get
			{
				if (_manager == null || _manager.Position < 0 || _manager.Position >= _manager.Count)
					return null;
				return _manager.Current as DataRowView;
			}
		}

		private DataColumn ColumnOf(Item item)
		{
			if (item.DataMember.Length == 0 || _manager == null)
				return null;
			DataView view = _manager.List as DataView;
			if (view == null || view.Table == null)
				return null;
			return view.Table.Columns[item.DataMember];
		}

		internal bool IsBound(Item item)
		{
			return ColumnOf(item) != null;
		}

		private void RefreshItems()
		{
			foreach (Item item in _items)
				RefreshItem(item);
		}

		/// <summary>
		/// Shows the item's column of the current row and its error; items without a column of
		/// DataSource are left as they are.
		/// </summary>
		internal void RefreshItem(Item item)
		{
			if (!IsBound(item))
				return;
			DataRowView row = CurrentRow;
			if (item != _writing)
				item.ShowValue(row == null ? DBNull.Value : row[item.DataMember]);
			item.ShowError(row == null ? "" : row.Row.GetColumnError(item.DataMember));
		}

		/// <summary>
		/// Writes the item's value into its column of the current row; a value that does not convert
		/// to the column type, or that the row refuses, is not written.
		/// </summary>
		internal void Write(Item item)
		{
			DataColumn column = ColumnOf(item);
			DataRowView row = CurrentRow;
			if (column == null || row == null)
				return;
			object value;
			if (!item.ReadValue(column.DataType, out value))
				return;
			if (object.Equals(row[column.ColumnName], value))
				return;
			_writing = item;
			try
			{
				row[column.ColumnName] = value;
				if (row.Row.GetColumnError(column).Length > 0)
					row.Row.SetColumnError(column, "");
			}
			catch (Exception)
			{
				// the row keeps its value, as a binding would on a failed parse
			}
			finally
			{
				_writing = null;
			}
			item.ShowError(row.Row.GetColumnError(column));
		}

		/// <summary>
		/// Stacks the items from the top; labels go on the side _labelSide names.
		/// </summary>
		internal void LayoutItems()
		{
			if (_laying)
				return;
			_laying = true;
			try
			{
				int total = 0;
				foreach (Item item in _items)
					total += item.Height;
				int width = ClientSize.Width;
				int height = ClientSize.Height;
				int offset = 0;
				if (total > height && height > 0)
				{
					int barWidth = SystemInformation.VerticalScrollBarWidth;
					_scrollBar.SetBounds(width - barWidth, 0, barWidth, height);
					_scrollBar.Maximum = total - 1;
					_scrollBar.LargeChange = height;
					if (_scrollBar.Value > total - height)
						_scrollBar.Value = total - height;
					_scrollBar.Visible = true;
					offset = _scrollBar.Value;
					width -= barWidth;
				}
				else
				{
					_scrollBar.Value = 0;
					_scrollBar.Visible = false;
				}
				int top = -offset;
				foreach (Item item in _items)
				{
					item.Place(top, width, _labelWidth, _separatorWidth, _labelSide);
					top += item.Height;
				}
			}
			finally
			{
				_laying = false;
			}
		}

		protected override void Dispose(bool disposing)
		{
			if (disposing)
			{
				if (_list != null)
					_list.ListChanged -= ListChanged;
				if (_manager != null)
				{
					_manager.PositionChanged -= ManagerChanged;
					_manager.CurrentChanged -= ManagerChanged;
				}
				ToolTip.Dispose();
			}
			base.Dispose(disposing);
		}
	}
}
