using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Globalization;
using System.Windows.Forms;

namespace Renvaren.Controls.DetailView
{
	/// <summary>
	/// A drop-down item. Its entries are objects added with Add, or the rows of DataSource (a list
	/// such as a DataView, followed when it changes, e.g. on a new RowFilter). DisplayMember names
	/// the property shown (ToString when empty) and ValueMember the property stored in DataMember
	/// (the entry itself when empty).
	/// </summary>
	public class ItemComboBox : Item
	{
		private readonly List<object> _entries = new List<object>();
		private string _displayMember = "";
		private string _valueMember = "";
		private object _dataSource;
		private IBindingList _boundList;

		/// <summary>
		/// What the inner combo holds for each entry: its text comes from the owner's DisplayMember.
		/// </summary>
		private sealed class Entry
		{
			internal readonly object Value;
			private readonly ItemComboBox _owner;

			internal Entry(ItemComboBox owner, object value)
			{
				_owner = owner;
				Value = value;
			}

			public override string ToString()
			{
				return _owner.GetDisplayText(Value);
			}
		}

		public ItemComboBox()
			: this("", RenvarenComboBoxStyle.DropDownList)
		{
		}

		public ItemComboBox(string label)
			: this(label, RenvarenComboBoxStyle.DropDownList)
		{
		}

		public ItemComboBox(string label, RenvarenComboBoxStyle style)
			: base(RenvarenItemStyle.ComboBox)
		{
			Combo.DropDownStyle = style == RenvarenComboBoxStyle.DropDownList ? System.Windows.Forms.ComboBoxStyle.DropDownList : System.Windows.Forms.ComboBoxStyle.DropDown;
			Label = label;
		}

		internal override Control CreateEditor()
		{
			ComboBox combo = new ComboBox();
			combo.SelectedIndexChanged += delegate { if (Silent == 0) Commit(); };
			return combo;
		}

		private ComboBox Combo
		{
			get { return (ComboBox)Editor; }
		}

		/// <summary>
		/// Adds one entry to the list.
		/// </summary>
		public void Add(object item)
		{
			_entries.Add(item);
			Combo.Items.Add(new Entry(this, item));
		}

		/// <summary>
		/// Empties the list; a selection that was there is gone, which raises Changed with no item.
		/// </summary>
		public void Clear()
		{
			bool hadSelection = Combo.SelectedIndex >= 0;
			Silent++;
			try
			{
				_entries.Clear();
				Combo.Items.Clear();
				Combo.Text = "";
			}
			finally
			{
				Silent--;
			}
			if (hadSelection)
				OnChanged(new ItemEventArgs(null));
		}

		/// <summary>
		/// The entries as added, or the rows of DataSource.
		/// </summary>
		public IList Items
		{
			get { return _entries.AsReadOnly(); }
		}

		public object SelectedItem
		{
			get
			{
				Entry entry = Combo.SelectedItem as Entry;
				return entry == null ? null : entry.Value;
			}
			set
			{
				int index = -1;
				if (value != null)
				{
					index = _entries.IndexOf(value);
					if (index < 0)
						index = _entries.FindIndex(delegate(object o) { return ValuesEqual(GetValue(o), value); });
				}
				Select(index, true);
			}
		}

		public override object Value
		{
			get
			{
				Entry entry = Combo.SelectedItem as Entry;
				return entry == null ? null : GetValue(entry.Value);
			}
		}

		/// <summary>
		/// Setting it selects the entry with that display text; with no such entry the selection is
		/// cleared (an editable combo keeps the text).
		/// </summary>
		public override string Text
		{
			get { return Combo.Text; }
			set
			{
				value = value == null ? "" : value;
				int index = FindByText(value);
				Select(index, true);
				if (index < 0 && value.Length > 0 && Combo.DropDownStyle != System.Windows.Forms.ComboBoxStyle.DropDownList)
				{
					Silent++;
					try
					{
						Combo.Text = value;
					}
					finally
					{
						Silent--;
					}
				}
			}
		}

		public string DisplayMember
		{
			get { return _displayMember; }
			set
			{
				_displayMember = value == null ? "" : value;
				Reload();
			}
		}

		public string ValueMember
		{
			get { return _valueMember; }
			set
			{
				_valueMember = value == null ? "" : value;
				if (Parent != null)
					Parent.RefreshItem(this);
			}
		}

		/// <summary>
		/// A list (DataView, DataTable or other IList) whose rows become the entries.
		/// </summary>
		public object DataSource
		{
			get { return _dataSource; }
			set
			{
				if (_boundList != null)
					_boundList.ListChanged -= BoundListChanged;
				_dataSource = value;
				_boundList = SourceList() as IBindingList;
				if (_boundList != null)
					_boundList.ListChanged += BoundListChanged;
				Reload();
			}
		}

		private IList SourceList()
		{
			IListSource source = _dataSource as IListSource;
			if (source != null)
				return source.GetList();
			return _dataSource as IList;
		}

		private void BoundListChanged(object sender, ListChangedEventArgs e)
		{
			if (!Editor.IsDisposed)
				Reload();
		}

		/// <summary>
		/// Fills the inner combo again from the entries (or DataSource), then shows the bound value, or
		/// the entry that was selected before.
		/// </summary>
		private void Reload()
		{
			object selected = SelectedItem;
			bool hadSelection = Combo.SelectedIndex >= 0;
			IList list = SourceList();
			Silent++;
			try
			{
				if (list != null)
				{
					_entries.Clear();
					foreach (object row in list)
						_entries.Add(row);
				}
				Combo.BeginUpdate();
				Combo.Items.Clear();
				foreach (object entry in _entries)
					Combo.Items.Add(new Entry(this, entry));
				Combo.EndUpdate();
				if (Parent != null && Parent.IsBound(this))
				{
					Parent.RefreshItem(this);
				}
				else if (hadSelection)
				{
					int index = _entries.IndexOf(selected);
					if (index < 0)
						index = _entries.FindIndex(delegate(object o) { return ValuesEqual(GetValue(o), GetValue(selected)); });
					Combo.SelectedIndex = index;
				}
			}
			finally
			{
				Silent--;
			}
		}

		/// <summary>
		/// Selects the entry at index (-1 for none); when commit is set and the selection changed, the
		/// value is written and Changed raised.
		/// </summary>
		private void Select(int index, bool commit)
		{
			int old = Combo.SelectedIndex;
			Silent++;
			try
			{
				Combo.SelectedIndex = index;
				if (index < 0)
					Combo.Text = "";
				else if (Combo.DropDownStyle != System.Windows.Forms.ComboBoxStyle.DropDownList)
					Combo.Text = Combo.Items[index].ToString();
			}
			finally
			{
				Silent--;
			}
			if (commit && old != index)
				Commit();
		}

		private void Commit()
		{
			if (Parent != null)
				Parent.Write(this);
			OnChanged(new ItemEventArgs(SelectedItem));
		}

		private int FindByText(string text)
		{
			if (text.Length == 0)
				return -1;
			int index = _entries.FindIndex(delegate(object o) { return GetDisplayText(o) == text; });
			if (index < 0)
				index = _entries.FindIndex(delegate(object o) { return string.Equals(GetDisplayText(o), text, StringComparison.CurrentCultureIgnoreCase); });
			return index;
		}

		internal string GetDisplayText(object entry)
		{
			object shown = _displayMember.Length == 0 ? entry : MemberOf(entry, _displayMember);
			return Item.FormatValue(shown);
		}

		private object GetValue(object entry)
		{
			return _valueMember.Length == 0 ? entry : MemberOf(entry, _valueMember);
		}

		private static object MemberOf(object entry, string member)
		{
			if (entry == null)
				return null;
			PropertyDescriptor property = TypeDescriptor.GetProperties(entry).Find(member, true);
			return property == null ? entry : property.GetValue(entry);
		}

		private static bool ValuesEqual(object a, object b)
		{
			bool aEmpty = a == null || a is DBNull;
			bool bEmpty = b == null || b is DBNull;
			if (aEmpty || bEmpty)
				return aEmpty && bEmpty;
			if (a.Equals(b))
				return true;
			return string.Equals(Convert.ToString(a, CultureInfo.InvariantCulture), Convert.ToString(b, CultureInfo.InvariantCulture), StringComparison.OrdinalIgnoreCase);
		}

		internal override void ShowValue(object value)
		{
			int index = -1;
			if (value != null && !(value is DBNull))
				index = _entries.FindIndex(delegate(object o) { return ValuesEqual(GetValue(o), value); });
			Select(index, false);
		}

		internal override bool ReadValue(Type type, out object value)
		{
			value = DBNull.Value;
			Entry entry = Combo.SelectedItem as Entry;
			if (entry == null)
				return true;
			object selected = GetValue(entry.Value);
			if (selected == null || selected is DBNull || type.IsInstanceOfType(selected))
			{
				value = selected == null ? DBNull.Value : selected;
				return true;
			}
			if (selected is string)
				return ConvertText((string)selected, type, out value);
			try
			{
				value = Convert.ChangeType(selected, type, CultureInfo.CurrentCulture);
				return true;
			}
			catch (Exception)
			{
				return false;
			}
		}

		internal override int EditorHeight()
		{
			return Math.Min(Height, Combo.Height);
		}

		/// <summary>
		/// On leaving, typed text selects the entry with that display text; text that matches none
		/// puts the current selection back.
		/// </summary>
		internal override void OnEditorValidating(CancelEventArgs e)
		{
			Entry entry = Combo.SelectedItem as Entry;
			string shown = entry == null ? "" : entry.ToString();
			string typed = Combo.Text;
			if (typed == shown)
				return;
			if (!RaiseValidating(typed))
			{
				Select(Combo.SelectedIndex, false);
				return;
			}
			int index = FindByText(typed);
			if (index >= 0 || typed.Length == 0)
				Select(index, true);
			else
				Select(Combo.SelectedIndex, false);
		}
	}
}
