using System;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;
using Renvaren.Controls.DetailView.DetailViewInternal;

namespace Renvaren.Controls.DetailView
{
	/// <summary>
	/// One labelled row of a <see cref="DetailView"/>. A plain Item edits text (one line, or several
	/// with <see cref="RenvarenItemStyle.MultiLineTextBox"/>); when DataMember names a column of the
	/// view's DataSource the editor shows that column of the current row and writes typed values back.
	/// </summary>
	public class Item
	{
		private string _name = "";
		private string _label = "";
		private RenvarenItemStyle _style;
		private int _height = 24;
		private int _labelHeight = -1;
		private Color _labelBackColor = Color.Empty;
		private Color _textBackColor = Color.Empty;
		private bool _enabled = true;
		private object _tag;
		private string _dataMember = "";
		private string _errorText = "";
		private string _textOnEnter;
		private DetailView _parent;

		internal Label LabelControl;
		internal Control Editor;

		/// <summary>
		/// Above zero while the view or the item itself changes the editor, so that the change is not
		/// taken for the user's.
		/// </summary>
		internal int Silent;

		/// <summary>
		/// Raised after the value changed, by the user or by code that sets the value.
		/// </summary>
		public event ItemEventHandler Changed;

		/// <summary>
		/// Raised when the user leaves the editor, before the typed text is kept; Cancel restores the
		/// text the editor had on entry.
		/// </summary>
		public event ValidatingEventHandler Validating;

		public Item()
			: this(RenvarenItemStyle.TextBox)
		{
		}

		internal Item(RenvarenItemStyle style)
		{
			_style = style;
			LabelControl = new Label();
			LabelControl.AutoSize = false;
			LabelControl.TextAlign = ContentAlignment.MiddleLeft;
			Editor = CreateEditor();
			Editor.Enter += delegate { _textOnEnter = Text; };
			Editor.Validating += delegate(object sender, CancelEventArgs e) { if (Silent == 0) OnEditorValidating(e); };
		}

		/// <summary>
		/// Makes the editor control; a text box here, other editors in the derived items.
		/// </summary>
		internal virtual Control CreateEditor()
		{
			TextBox box = new TextBox();
			box.Multiline = _style == RenvarenItemStyle.MultiLineTextBox;
			box.TextChanged += delegate { if (Silent == 0) OnUserEdit(); };
			return box;
		}

		public string Name
		{
			get { return _name; }
			set { _name = value == null ? "" : value; }
		}

		public RenvarenItemStyle Style
		{
			get { return _style; }
			set
			{
				_style = value;
				TextBox box = Editor as TextBox;
				if (box != null)
				{
					box.Multiline = value == RenvarenItemStyle.MultiLineTextBox;
					box.ScrollBars = box.Multiline ? ScrollBars.Vertical : ScrollBars.None;
					Relayout();
				}
			}
		}

		public string Label
		{
			get { return _label; }
			set
			{
				_label = value == null ? "" : value;
				ApplyLabel();
			}
		}

		/// <summary>
		/// Height of the label within the row; it is the row height until set, and 0 hides the label
		/// so the editor takes the whole width.
		/// </summary>
		public int LabelHeight
		{
			get { return _labelHeight < 0 ? _height : _labelHeight; }
			set
			{
				_labelHeight = Math.Max(0, value);
				Relayout();
			}
		}

		public int Height
		{
			get { return _height; }
			set
			{
				_height = Math.Max(0, value);
				Relayout();
			}
		}

		public virtual string Text
		{
			get { return Editor.Text; }
			set { Editor.Text = value == null ? "" : value; }
		}

		/// <summary>
		/// The item's value: the text for text items, the selected entry (or its ValueMember) for combos
		/// and the date for date items.
		/// </summary>
		public virtual object Value
		{
			get { return Text; }
		}

		public Color LabelBackColor
		{
			get { return _labelBackColor; }
			set
			{
				_labelBackColor = value;
				LabelControl.BackColor = value;
			}
		}

		public Color TextBackColor
		{
			get { return _textBackColor; }
			set
			{
				_textBackColor = value;
				Editor.BackColor = value.IsEmpty ? SystemColors.Window : value;
			}
		}

		public bool Enabled
		{
			get { return _enabled; }
			set
			{
				_enabled = value;
				Editor.Enabled = value;
			}
		}

		public object Tag
		{
			get { return _tag; }
			set { _tag = value; }
		}

		/// <summary>
		/// Column of the view's DataSource that this item shows and edits.
		/// </summary>
		public string DataMember
		{
			get { return _dataMember; }
			set
			{
				_dataMember = value == null ? "" : value;
				if (_parent != null)
					_parent.RefreshItem(this);
			}
		}

		public DetailView Parent
		{
			get { return _parent; }
		}

		public int Index
		{
			get { return _parent == null ? -1 : _parent.Items.IndexOf(this); }
		}

		internal void Attach(DetailView view)
		{
			_parent = view;
			view.Controls.Add(LabelControl);
			view.Controls.Add(Editor);
		}

		internal void Detach()
		{
			if (_parent != null)
			{
				_parent.Controls.Remove(LabelControl);
				_parent.Controls.Remove(Editor);
			}
			_parent = null;
			LabelControl.Dispose();
			Editor.Dispose();
		}

		private void Relayout()
		{
			if (_parent != null)
				_parent.LayoutItems();
		}

		/// <summary>
		/// Places the label and the editor in the row that starts at top, on the sides that side gives.
		/// </summary>
		internal void Place(int top, int width, int labelWidth, int separatorWidth, LeftRightAligment side)
		{
			int labelHeight = Math.Min(LabelHeight, _height);
			bool showLabel = labelHeight > 0 && labelWidth > 0;
			int editorLeft = 0;
			int editorWidth = width;
			if (showLabel)
			{
				editorWidth = Math.Max(0, width - labelWidth - separatorWidth);
				int labelLeft;
				if (side == LeftRightAligment.Left)
				{
					labelLeft = 0;
					editorLeft = labelWidth + separatorWidth;
				}
				else
				{
					editorLeft = 0;
					labelLeft = editorWidth + separatorWidth;
				}
				LabelControl.SetBounds(labelLeft, top, labelWidth, labelHeight);
			}
			LabelControl.Visible = showLabel;
			int editorHeight = EditorHeight();
			Editor.SetBounds(editorLeft, top + Math.Max(0, (_height - editorHeight) / 2), editorWidth, editorHeight);
			Editor.Visible = _height > 0;
		}

		internal virtual int EditorHeight()
		{
			TextBox box = Editor as TextBox;
			if (box != null && box.Multiline)
				return Math.Max(0, _height - 2);
			return Math.Min(_height, Editor.PreferredSize.Height);
		}

		/// <summary>
		/// Shows the column value of the current row (DBNull when there is none) without raising events.
		/// </summary>
		internal virtual void ShowValue(object value)
		{
			Silent++;
			try
			{
				Editor.Text = FormatValue(value);
			}
			finally
			{
				Silent--;
			}
		}

		/// <summary>
		/// The editor's content as a value of the column type; False when it does not convert.
		/// </summary>
		internal virtual bool ReadValue(Type type, out object value)
		{
			return ConvertText(Text, type, out value);
		}

		internal static string FormatValue(object value)
		{
			if (value == null || value is DBNull)
				return "";
			return Convert.ToString(value, CultureInfo.CurrentCulture);
		}

		internal static bool ConvertText(string text, Type type, out object value)
		{
			value = null;
			if (text == null || text.Length == 0)
			{
				value = DBNull.Value;
				return true;
			}
			try
			{
				if (type == typeof(string) || type == typeof(object))
					value = text;
				else if (type == typeof(Guid))
					value = new Guid(text);
				else
					value = TypeDescriptor.GetConverter(type).ConvertFromString(null, CultureInfo.CurrentCulture, text);
				return value != null;
			}
			catch (Exception)
			{
				return false;
			}
		}

		/// <summary>
		/// A change made in the editor: write it to the current row, then raise Changed.
		/// </summary>
		internal void OnUserEdit()
		{
			if (_parent != null)
				_parent.Write(this);
			OnChanged(new ItemEventArgs(Value));
		}

		protected virtual void OnChanged(ItemEventArgs e)
		{
			ItemEventHandler handler = Changed;
			if (handler != null)
				handler(this, e);
		}

		/// <summary>
		/// Raises Validating with the text the user typed; returns False when a handler cancelled it.
		/// </summary>
		internal bool RaiseValidating(string newText)
		{
			ValidatingEventHandler handler = Validating;
			if (handler == null)
				return true;
			ValidatingEventArgs args = new ValidatingEventArgs(newText);
			handler(this, args);
			return !args.Cancel;
		}

		internal virtual void OnEditorValidating(CancelEventArgs e)
		{
			if (Text != _textOnEnter && !RaiseValidating(Text))
				Text = _textOnEnter == null ? "" : _textOnEnter;
		}

		/// <summary>
		/// Shows or removes the error mark: a "!" before the label in red, with the message as tip.
		/// </summary>
		internal void ShowError(string errorText)
		{
			errorText = errorText == null ? "" : errorText;
			if (errorText == _errorText)
				return;
			_errorText = errorText;
			ApplyLabel();
			if (_parent != null)
			{
				_parent.ToolTip.SetToolTip(LabelControl, errorText);
				_parent.ToolTip.SetToolTip(Editor, errorText);
			}
		}

		internal string ErrorText
		{
			get { return _errorText; }
		}

		private void ApplyLabel()
		{
			if (_errorText.Length > 0)
			{
				LabelControl.Text = "! " + _label;
				LabelControl.ForeColor = Color.Red;
			}
			else
			{
				LabelControl.Text = _label;
				LabelControl.ForeColor = SystemColors.ControlText;
			}
		}
	}
}
