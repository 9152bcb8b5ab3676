// Stand-in for the item classes of the third-party TD.SandBar library (menu, toolbar and
// status bar items), written from the calls in 002 and 004. Each item shows itself through a
// WinForms ToolStripItem (button, menu item, label or status label) made by the bar or menu
// that holds it; a click on that ToolStripItem raises the item's Activate event.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace TD.SandBar
{
    internal enum HostKind { Bar, Menu, Status }

    internal interface IItemOwner { void ItemsChanged(); }

    /// <summary>Items of a bar or menu; every change rebuilds the owner's WinForms items.</summary>
    public class ToolbarItemBaseCollection : Collection<ToolbarItemBase>
    {
        private readonly IItemOwner _owner;
        internal ToolbarItemBaseCollection(IItemOwner owner) { _owner = owner; }

        public void AddRange(ToolbarItemBase[] items)
        {
            foreach (ToolbarItemBase item in items) Items.Add(item);
            _owner.ItemsChanged();
        }

        protected override void InsertItem(int index, ToolbarItemBase item) { base.InsertItem(index, item); _owner.ItemsChanged(); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); _owner.ItemsChanged(); }
        protected override void SetItem(int index, ToolbarItemBase item) { base.SetItem(index, item); _owner.ItemsChanged(); }
        protected override void ClearItems() { base.ClearItems(); _owner.ItemsChanged(); }

        /// <summary>Fills a WinForms item list with the views of these items.</summary>
        internal void FillViews(ToolStripItemCollection target, HostKind kind)
        {
            target.Clear();
            foreach (ToolbarItemBase item in this)
            {
                // A context menu kept in a bar's Items is not shown in the bar.
                if (item is ContextMenuBarItem) continue;
                ToolStripItem view = item.MakeView(kind);
                item.Separator = new ToolStripSeparator();
                if (target.Count > 0) target.Add(item.Separator);
                target.Add(view);
                item.SyncView();
            }
        }
    }

    public abstract class ToolbarItemBase : Component
    {
        private string _text = "";
        private bool _visible = true, _enabled = true, _beginGroup, _stretch;
        internal Image ItemImage;
        internal bool ItemChecked;
        internal string ItemToolTip;
        internal ToolStripItem View;
        internal ToolStripSeparator Separator;

        public event EventHandler Activate;

        public string Text { get { return _text; } set { _text = value ?? ""; SyncView(); } }
        public bool Visible { get { return _visible; } set { _visible = value; SyncView(); } }
        public bool Enabled { get { return _enabled; } set { _enabled = value; SyncView(); } }
        public bool BeginGroup { get { return _beginGroup; } set { _beginGroup = value; SyncView(); } }
        public bool Stretch { get { return _stretch; } set { _stretch = value; SyncView(); } }

        protected virtual void OnActivate(EventArgs e)
        {
            EventHandler h = Activate;
            if (h != null) h(this, e);
        }

        /// <summary>What a click on the item's view does.</summary>
        internal virtual void OnViewClick() { OnActivate(EventArgs.Empty); }

        internal virtual ToolStripItem CreateView(HostKind kind)
        {
            if (kind == HostKind.Menu) return new ToolStripMenuItem();
            if (kind == HostKind.Status) return new ToolStripStatusLabel();
            return new ToolStripButton();
        }

        internal ToolStripItem MakeView(HostKind kind)
        {
            View = CreateView(kind);
            View.Click += delegate { OnViewClick(); };
            AfterViewMade();
            return View;
        }

        internal virtual void AfterViewMade() { }

        internal virtual void SyncView()
        {
            if (View == null) return;
            View.Text = _text;
            View.Image = ItemImage;
            View.Visible = _visible;
            View.Enabled = _enabled;
            View.ToolTipText = ItemToolTip;
            ToolStripMenuItem menuItem = View as ToolStripMenuItem;
            if (menuItem != null) menuItem.Checked = ItemChecked;
            ToolStripButton button = View as ToolStripButton;
            if (button != null) button.Checked = ItemChecked;
            ToolStripStatusLabel status = View as ToolStripStatusLabel;
            if (status != null) status.Spring = _stretch;
            if (Separator != null) Separator.Visible = _beginGroup && _visible;
        }
    }

    public abstract class ImageItemBase : ToolbarItemBase
    {
        public Image Image { get { return ItemImage; } set { ItemImage = value; SyncView(); } }
    }

    public class ButtonItem : ImageItemBase
    {
        public bool Checked { get { return ItemChecked; } set { ItemChecked = value; SyncView(); } }
        public string ToolTipText { get { return ItemToolTip; } set { ItemToolTip = value; SyncView(); } }
    }

    public class LabelItem : ImageItemBase
    {
        internal override ToolStripItem CreateView(HostKind kind)
        {
            if (kind == HostKind.Status) return new ToolStripStatusLabel();
            return new ToolStripLabel();
        }
    }

    public class StatusBarItem : LabelItem
    {
        private int _minimumSize;

        /// <summary>Smallest width in pixels the item takes in the status bar.</summary>
        public int MinimumSize { get { return _minimumSize; } set { _minimumSize = value; SyncView(); } }

        internal override void SyncView()
        {
            base.SyncView();
            if (View == null || Stretch) return;
            View.AutoSize = true;
            int width = View.GetPreferredSize(Size.Empty).Width;
            if (width < _minimumSize)
            {
                View.AutoSize = false;
                View.Width = _minimumSize;
                View.TextAlign = ContentAlignment.MiddleLeft;
            }
        }
    }

    /// <summary>An item that can hold sub-items (shown as a drop-down).</summary>
    public abstract class MenuItemBase : ImageItemBase, IItemOwner
    {
        private readonly ToolbarItemBaseCollection _items;

        protected MenuItemBase() { _items = new ToolbarItemBaseCollection(this); }

        public ToolbarItemBaseCollection Items { get { return _items; } }

        void IItemOwner.ItemsChanged() { FillDropDown(); }

        internal override ToolStripItem CreateView(HostKind kind) { return new ToolStripMenuItem(); }

        internal override void AfterViewMade() { FillDropDown(); }

        internal void FillDropDown()
        {
            ToolStripDropDownItem dropDown = View as ToolStripDropDownItem;
            if (dropDown != null) _items.FillViews(dropDown.DropDownItems, HostKind.Menu);
        }
    }

    public class MenuButtonItem : MenuItemBase
    {
        public bool Checked { get { return ItemChecked; } set { ItemChecked = value; SyncView(); } }
        public object Tag { get; set; }
    }

    public abstract class TopLevelMenuItemBase : MenuItemBase
    {
    }

    /// <summary>A top-level drop-down menu; placed directly in a MenuBar or a ToolBar.</summary>
    public class DropDownMenuItem : TopLevelMenuItemBase
    {
        /// <summary>Opens the item's drop-down.</summary>
        public void Show()
        {
            ToolStripDropDownItem dropDown = View as ToolStripDropDownItem;
            if (dropDown != null && Items.Count > 0 && !dropDown.DropDown.Visible) dropDown.ShowDropDown();
        }
    }

    public class MenuPopupEventArgs : EventArgs
    {
    }

    public delegate void MenuPopupEventHandler(object sender, MenuPopupEventArgs e);

    /// <summary>A menu of a MenuBar. BeforePopup is raised before it opens, and also on a click
    /// when it has no sub-items.</summary>
    public class MenuBarItem : TopLevelMenuItemBase
    {
        public event MenuPopupEventHandler BeforePopup;

        protected virtual void OnBeforePopup(MenuPopupEventArgs e)
        {
            MenuPopupEventHandler h = BeforePopup;
            if (h != null) h(this, e);
        }

        internal override void AfterViewMade()
        {
            base.AfterViewMade();
            ((ToolStripDropDownItem)View).DropDownOpening += delegate
            {
                if (Items.Count > 0) OnBeforePopup(new MenuPopupEventArgs());
            };
        }

        internal override void OnViewClick()
        {
            if (Items.Count == 0)
            {
                OnBeforePopup(new MenuPopupEventArgs());
                base.OnViewClick();
            }
        }
    }

    /// <summary>A context menu. It is kept (hidden) in a bar's Items and opened with Show.</summary>
    public class ContextMenuBarItem : TopLevelMenuItemBase
    {
        private ContextMenuStrip _strip;

        public event MenuPopupEventHandler BeforePopup;

        protected virtual void OnBeforePopup(MenuPopupEventArgs e)
        {
            MenuPopupEventHandler h = BeforePopup;
            if (h != null) h(this, e);
        }

        /// <summary>Raises BeforePopup, then opens the menu at a point in the control's coordinates.</summary>
        public void Show(Control control, Point position)
        {
            OnBeforePopup(new MenuPopupEventArgs());
            if (_strip == null) _strip = new ContextMenuStrip();
            Items.FillViews(_strip.Items, HostKind.Menu);
            _strip.Show(control, position);
        }

        /// <summary>The open WinForms menu (for the tests of the parts).</summary>
        internal ContextMenuStrip Strip { get { return _strip; } }

        protected override void Dispose(bool disposing)
        {
            if (disposing && _strip != null) _strip.Dispose();
            base.Dispose(disposing);
        }
    }
}
