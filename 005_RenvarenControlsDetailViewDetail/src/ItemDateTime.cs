/*
 * Wraps a DateTimePicker whose check box separates a date from no value. The constructor sets the
 * picker's format from the style, Value and ReadValue give null or DBNull while the box is
 * unchecked, and ShowValue loads a DateTime or a parsable string into the picker. ShowValue and
 * the Text setter raise Silent around their changes so the ValueChanged handler made in
 * CreateEditor does not call OnUserEdit. The Text setter then calls OnUserEdit once itself, and
 * ShowValue never calls it. On validation the shown text goes to RaiseValidating, then the item is
 * written to Parent or refreshed from it.
 */
using System;
using System.Globalization;
using System.Windows.Forms;

namespace Renvaren.Controls.DetailView
{
	/// <summary>
	/// A date and/or time item. Its check box tells a value from none (DBNull in the bound column).
	/// </summary>
	public class ItemDateTime : Item
	{
		private RenvarenDateTimePickerStyle _pickerStyle;

		public ItemDateTime()
			: this("", RenvarenDateTimePickerStyle.Date)
		{
		}

		public ItemDateTime(string label, RenvarenDateTimePickerStyle style)
			: base(RenvarenItemStyle.DateTime)
		{
			_pickerStyle = style;
			if (style == RenvarenDateTimePickerStyle.Date)
				Picker.Format = DateTimePickerFormat.Short;
			else if (style == RenvarenDateTimePickerStyle.Time)
				Picker.Format = DateTimePickerFormat.Time;
			else
			{
				Picker.Format = DateTimePickerFormat.Custom;
				Picker.CustomFormat = CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern + " " + CultureInfo.CurrentCulture.DateTimeFormat.ShortTimePattern;
			}
			Label = label;
		}

		internal override Control CreateEditor()
		{
			DateTimePicker picker = new DateTimePicker();
			picker.ShowCheckBox = true;
			picker.Checked = false;
			picker.ValueChanged += delegate { if (Silent == 0) OnUserEdit(); };
			return picker;
		}

		private DateTimePicker Picker
		{
			get { return (DateTimePicker)Editor; }
		}

		public RenvarenDateTimePickerStyle DateTimePickerStyle
		{
			get { return _pickerStyle; }
		}

		/// <summary>
		/// The chosen date (only the date part for the Date style), or Nothing when unchecked.
		/// </summary>
		public override object Value
		{
			get
			{
				if (!Picker.Checked)
					return null;
				// The Date style returns the value with its time of day set to midnight; the other
				// styles return the picker's full DateTime.
				return _pickerStyle == RenvarenDateTimePickerStyle.Date ? Picker.Value.Date : Picker.Value;
			}
		}

		public override string Text
		{
			get { return Picker.Checked ? Picker.Text : ""; }
			set
			{
				Silent++;
				try
				{
					DateTime date;
					// Null, or text that does not parse in the current culture, unchecks the
					// picker instead of throwing.
					if (value != null && DateTime.TryParse(value, CultureInfo.CurrentCulture, DateTimeStyles.None, out date))
					{
						Picker.Checked = true;
						Picker.Value = date;
					}
					else
					{
						Picker.Checked = false;
					}
				}
				finally
				{
					Silent--;
				}
				OnUserEdit();
			}
		}

		internal override void ShowValue(object value)
		{
			Silent++;
			try
			{
				DateTime date;
				if (value is DateTime)
				{
					Picker.Value = (DateTime)value;
					Picker.Checked = true;
				}
				else if (value is string && DateTime.TryParse((string)value, CultureInfo.CurrentCulture, DateTimeStyles.None, out date))
				{
					Picker.Value = date;
					Picker.Checked = true;
				}
				else
				{
					Picker.Checked = false;
				}
			}
			finally
			{
				Silent--;
			}
		}

		internal override bool ReadValue(Type type, out object value)
		{
			object date = Value;
			if (date == null)
			{
				value = DBNull.Value;
				return true;
			}
			if (type == typeof(string))
			{
				value = Picker.Text;
				return true;
			}
			value = date;
			// Any other target type gets the DateTime itself. The result is false when that type
			// cannot hold it, such as typeof(int), even though value is already set.
			return type.IsInstanceOfType(date) || type == typeof(object);
		}

		internal override void OnEditorValidating(System.ComponentModel.CancelEventArgs e)
		{
			if (!RaiseValidating(Text))
				Parent?.RefreshItem(this);
			else if (Parent != null)
				Parent.Write(this);
		}
	}
}
