/*
 * Defines a two-value enum that selects left or right alignment.
 */
using System.Windows.Forms;


namespace Renvaren.Controls.DetailView.DetailViewInternal
{
	enum LeftRightAligment
	{
		/// <summary>
		/// Left is 0, so it is the default value of this enum.
		/// </summary>
		Left = 0,
		Right = 1,
	}
}
