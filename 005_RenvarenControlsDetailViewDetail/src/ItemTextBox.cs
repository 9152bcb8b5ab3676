namespace Renvaren.Controls.DetailView
{
	/// <summary>
	/// A one-line text item.
	/// </summary>
	public class ItemTextBox : Item
	{
		public ItemTextBox()
			: base(RenvarenItemStyle.TextBox)
		{
		}

		public ItemTextBox(string label)
			: this()
		{
			Label = label;
		}
	}
}
