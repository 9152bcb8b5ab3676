namespace Renvaren.Controls.DetailView
{
	/// <summary>
	/// Kind of editor a plain <see cref="Item"/> shows next to its label.
	/// </summary>
	public enum RenvarenItemStyle
	{
		TextBox = 0,
		MultiLineTextBox = 1,
		ComboBox = 2,
		DateTime = 3,
	}

	/// <summary>
	/// Drop-down behaviour of an <see cref="ItemComboBox"/>: DropDownList only picks from the list,
	/// ComboBox and DropDown also let the user type the display text of an entry.
	/// </summary>
	public enum RenvarenComboBoxStyle
	{
		DropDownList = 0,
		ComboBox = 1,
		DropDown = 2,
	}

	/// <summary>
	/// What an <see cref="ItemDateTime"/> shows and stores: the date only, the time only, or both.
	/// </summary>
	public enum RenvarenDateTimePickerStyle
	{
		Date = 0,
		Time = 1,
		DateTime = 2,
	}
}
