using System;
using System.Collections;
using System.Collections.Generic;

namespace Renvaren.Controls.DetailView
{
	/// <summary>
	/// The items of a <see cref="DetailView"/>, shown top to bottom in this order.
	/// </summary>
	public class ItemCollection : IEnumerable
	{
		private readonly List<Item> _items = new List<Item>();
		private readonly DetailView _owner;

		internal ItemCollection(DetailView owner)
		{
			_owner = owner;
		}

		public int Count
		{
			get { return _items.Count; }
		}

		public Item this[int index]
		{
			get { return _items[index]; }
		}

		/// <summary>
		/// The first item whose Name is name, or Nothing.
		/// </summary>
		public Item this[string name]
		{
			get
			{
				Item found = _items.Find(delegate(Item i) { return i.Name == name; });
				if (found == null)
					found = _items.Find(delegate(Item i) { return string.Equals(i.Name, name, StringComparison.OrdinalIgnoreCase); });
				return found;
			}
		}

		public void Add(Item item)
		{
			if (item.Parent != null)
				item.Parent.Items._items.Remove(item);
			_items.Add(item);
			item.Attach(_owner);
			_owner.LayoutItems();
			_owner.RefreshItem(item);
		}

		/// <summary>
		/// Removes every item; their editors are disposed.
		/// </summary>
		public void Clear()
		{
			Item[] old = _items.ToArray();
			_items.Clear();
			foreach (Item item in old)
				item.Detach();
			_owner.LayoutItems();
		}

		public int IndexOf(Item item)
		{
			return _items.IndexOf(item);
		}

		public IEnumerator GetEnumerator()
		{
			return _items.GetEnumerator();
		}
	}
}
