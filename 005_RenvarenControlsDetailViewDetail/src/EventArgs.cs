using System;
using System.ComponentModel;

namespace Renvaren.Controls.DetailView
{
	/// <summary>
	/// Raised by an item after its value changed. Item is the selected entry of a combo (Nothing when the
	/// selection was cleared) or the new value of any other item.
	/// </summary>
	public class ItemEventArgs : EventArgs
	{
		private object _item;

		public ItemEventArgs(object item)
		{
			_item = item;
		}

		public object Item
		{
			get { return _item; }
		}
	}

	/// <summary>
	/// Raised before typed text is accepted. Setting Cancel keeps the old value.
	/// </summary>
	public class ValidatingEventArgs : CancelEventArgs
	{
		private string _newText;

		public ValidatingEventArgs(string newText)
		{
			_newText = newText;
		}

		public string NewText
		{
			get { return _newText; }
		}
	}

	public delegate void ItemEventHandler(object sender, ItemEventArgs e);

	public delegate void ValidatingEventHandler(object sender, ValidatingEventArgs e);
}
